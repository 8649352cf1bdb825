Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' The program's settings (user scope, stored per user), and the two connection strings (application scope, in the
    ''' connectionStrings section of Minezo.exe.config, where dbCreate writes MinezoConnectionString).
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        Private Sub MySettings_SettingsSaving(sender As Object, e As Global.System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            Global.tools.tools.keepDefaultSettings(Me)
        End Sub

        ''' <summary>Stored Base64 (dbCreate's "Verschlüsselt speichern"); Base64SettingsProvider decodes it.</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.SettingsProviderAttribute(GetType(Global.Minezo.Base64SettingsProvider)),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("UHJvdmlkZXI9U1FMTkNMSTExO0RhdGEgU291cmNlPWxvY2FsaG9zdDtQZXJzaXN0IFNlY3VyaXR5IEluZm89VHJ1ZTtQYXNzd29yZD07VXNlciBJRD1zYTtJbml0aWFsIENhdGFsb2c9QUxHRQ==")>
        Public ReadOnly Property MinezoConnectionString() As String
            Get
                Return CType(Me("MinezoConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=SQLNCLI11;Data Source=localhost;Persist Security Info=True;Password=;User ID=sa;Initial Catalog=hmk")>
        Public ReadOnly Property hmkConnectionString() As String
            Get
                Return CType(Me("hmkConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property AnsichtenAusgabeChecked() As Boolean
            Get
                Return CType(Me("AnsichtenAusgabeChecked"), Boolean)
            End Get
            Set
                Me("AnsichtenAusgabeChecked") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property AnsichtenHandbuchChecked() As Boolean
            Get
                Return CType(Me("AnsichtenHandbuchChecked"), Boolean)
            End Get
            Set
                Me("AnsichtenHandbuchChecked") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property AnsichtenMeldungenChecked() As Boolean
            Get
                Return CType(Me("AnsichtenMeldungenChecked"), Boolean)
            End Get
            Set
                Me("AnsichtenMeldungenChecked") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property AnsichtenRezeptuebersichtChecked() As Boolean
            Get
                Return CType(Me("AnsichtenRezeptuebersichtChecked"), Boolean)
            End Get
            Set
                Me("AnsichtenRezeptuebersichtChecked") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property Ausfallrechng_LastTemplate() As String
            Get
                Return CType(Me("Ausfallrechng_LastTemplate"), String)
            End Get
            Set
                Me("Ausfallrechng_LastTemplate") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("SteelBlue")>
        Public Property BaseColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("BaseColor"), Global.System.Drawing.Color)
            End Get
            Set
                Me("BaseColor") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("LightSteelBlue")>
        Public Property BaseColorKalender() As Global.System.Drawing.Color
            Get
                Return CType(Me("BaseColorKalender"), Global.System.Drawing.Color)
            End Get
            Set
                Me("BaseColorKalender") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property Bundesland() As String
            Get
                Return CType(Me("Bundesland"), String)
            End Get
            Set
                Me("Bundesland") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("White")>
        Public Property CanvasColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("CanvasColor"), Global.System.Drawing.Color)
            End Get
            Set
                Me("CanvasColor") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property CherryeGKDriverPath() As String
            Get
                Return CType(Me("CherryeGKDriverPath"), String)
            End Get
            Set
                Me("CherryeGKDriverPath") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Debug_Ignore_Bar_Layout() As Boolean
            Get
                Return CType(Me("Debug_Ignore_Bar_Layout"), Boolean)
            End Get
            Set
                Me("Debug_Ignore_Bar_Layout") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1")>
        Public Property DebugMailHost() As String
            Get
                Return CType(Me("DebugMailHost"), String)
            End Get
            Set
                Me("DebugMailHost") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("2525")>
        Public Property DebugMailPort() As Integer
            Get
                Return CType(Me("DebugMailPort"), Integer)
            End Get
            Set
                Me("DebugMailPort") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property DebugVisible() As Boolean
            Get
                Return CType(Me("DebugVisible"), Boolean)
            End Get
            Set
                Me("DebugVisible") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DefaultScanner() As String
            Get
                Return CType(Me("DefaultScanner"), String)
            End Get
            Set
                Me("DefaultScanner") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DTA_GPG_Path() As String
            Get
                Return CType(Me("DTA_GPG_Path"), String)
            End Get
            Set
                Me("DTA_GPG_Path") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute(".")>
        Public Property EdiParseExe() As String
            Get
                Return CType(Me("EdiParseExe"), String)
            End Get
            Set
                Me("EdiParseExe") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property FilialStandort() As Integer
            Get
                Return CType(Me("FilialStandort"), Integer)
            End Get
            Set
                Me("FilialStandort") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property firstRun() As Boolean
            Get
                Return CType(Me("firstRun"), Boolean)
            End Get
            Set
                Me("firstRun") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property FormArbeitszeitJahr() As String
            Get
                Return CType(Me("FormArbeitszeitJahr"), String)
            End Get
            Set
                Me("FormArbeitszeitJahr") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property FormArbeitszeitMonat() As String
            Get
                Return CType(Me("FormArbeitszeitMonat"), String)
            End Get
            Set
                Me("FormArbeitszeitMonat") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Genehmigungen")>
        Public Property GenehmigungenPath() As String
            Get
                Return CType(Me("GenehmigungenPath"), String)
            End Get
            Set
                Me("GenehmigungenPath") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property GroupingRezeptListe() As String
            Get
                Return CType(Me("GroupingRezeptListe"), String)
            End Get
            Set
                Me("GroupingRezeptListe") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property HMV13BarX() As Integer
            Get
                Return CType(Me("HMV13BarX"), Integer)
            End Get
            Set
                Me("HMV13BarX") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property HMV13BarY() As Integer
            Get
                Return CType(Me("HMV13BarY"), Integer)
            End Get
            Set
                Me("HMV13BarY") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property HMV13TaxX() As Integer
            Get
                Return CType(Me("HMV13TaxX"), Integer)
            End Get
            Set
                Me("HMV13TaxX") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property HMV13TaxY() As Integer
            Get
                Return CType(Me("HMV13TaxY"), Integer)
            End Get
            Set
                Me("HMV13TaxY") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property HMV14BarX() As Integer
            Get
                Return CType(Me("HMV14BarX"), Integer)
            End Get
            Set
                Me("HMV14BarX") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property HMV14BarY() As Integer
            Get
                Return CType(Me("HMV14BarY"), Integer)
            End Get
            Set
                Me("HMV14BarY") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property HMV14TaxX() As Integer
            Get
                Return CType(Me("HMV14TaxX"), Integer)
            End Get
            Set
                Me("HMV14TaxX") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property HMV14TaxY() As Integer
            Get
                Return CType(Me("HMV14TaxY"), Integer)
            End Get
            Set
                Me("HMV14TaxY") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property HMV18BarX() As Integer
            Get
                Return CType(Me("HMV18BarX"), Integer)
            End Get
            Set
                Me("HMV18BarX") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property HMV18BarY() As Integer
            Get
                Return CType(Me("HMV18BarY"), Integer)
            End Get
            Set
                Me("HMV18BarY") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property HMV18TaxX() As Integer
            Get
                Return CType(Me("HMV18TaxX"), Integer)
            End Get
            Set
                Me("HMV18TaxX") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property HMV18TaxY() As Integer
            Get
                Return CType(Me("HMV18TaxY"), Integer)
            End Get
            Set
                Me("HMV18TaxY") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property HMVPrCodeX() As Integer
            Get
                Return CType(Me("HMVPrCodeX"), Integer)
            End Get
            Set
                Me("HMVPrCodeX") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property HMVPrCodeY() As Integer
            Get
                Return CType(Me("HMVPrCodeY"), Integer)
            End Get
            Set
                Me("HMVPrCodeY") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property HMVPrTaxX() As Integer
            Get
                Return CType(Me("HMVPrTaxX"), Integer)
            End Get
            Set
                Me("HMVPrTaxX") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property HMVPrTaxY() As Integer
            Get
                Return CType(Me("HMVPrTaxY"), Integer)
            End Get
            Set
                Me("HMVPrTaxY") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Ignore_Saved_Windowstate() As Boolean
            Get
                Return CType(Me("Ignore_Saved_Windowstate"), Boolean)
            End Get
            Set
                Me("Ignore_Saved_Windowstate") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property Kalender_DispTemplate() As String
            Get
                Return CType(Me("Kalender_DispTemplate"), String)
            End Get
            Set
                Me("Kalender_DispTemplate") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property Kalender_DispTemplate_HMV() As String
            Get
                Return CType(Me("Kalender_DispTemplate_HMV"), String)
            End Get
            Set
                Me("Kalender_DispTemplate_HMV") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property KalenderComboFilterStandort() As String
            Get
                Return CType(Me("KalenderComboFilterStandort"), String)
            End Get
            Set
                Me("KalenderComboFilterStandort") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("15")>
        Public Property KalenderKarenzzeitMinuten() As Integer
            Get
                Return CType(Me("KalenderKarenzzeitMinuten"), Integer)
            End Get
            Set
                Me("KalenderKarenzzeitMinuten") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property KalenderShowActuallTime() As Boolean
            Get
                Return CType(Me("KalenderShowActuallTime"), Boolean)
            End Get
            Set
                Me("KalenderShowActuallTime") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property KalenderShowReplaceMenu() As Boolean
            Get
                Return CType(Me("KalenderShowReplaceMenu"), Boolean)
            End Get
            Set
                Me("KalenderShowReplaceMenu") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?>

<ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")>
        Public Property KalenderShowUsers() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("KalenderShowUsers"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("KalenderShowUsers") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("90")>
        Public Property KalenderTimeFuture() As Integer
            Get
                Return CType(Me("KalenderTimeFuture"), Integer)
            End Get
            Set
                Me("KalenderTimeFuture") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("30")>
        Public Property KalenderTimePast() As Integer
            Get
                Return CType(Me("KalenderTimePast"), Integer)
            End Get
            Set
                Me("KalenderTimePast") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("15")>
        Public Property KalenderTimeSlotDuration() As Integer
            Get
                Return CType(Me("KalenderTimeSlotDuration"), Integer)
            End Get
            Set
                Me("KalenderTimeSlotDuration") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("60")>
        Public Property KalenderUpdateTime() As Integer
            Get
                Return CType(Me("KalenderUpdateTime"), Integer)
            End Get
            Set
                Me("KalenderUpdateTime") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property KalenderUserProps() As String
            Get
                Return CType(Me("KalenderUserProps"), String)
            End Get
            Set
                Me("KalenderUserProps") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property KalenderVersaumteTermineAutomatischMarkieren() As Boolean
            Get
                Return CType(Me("KalenderVersaumteTermineAutomatischMarkieren"), Boolean)
            End Get
            Set
                Me("KalenderVersaumteTermineAutomatischMarkieren") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("18:00")>
        Public Property KalenderWorkTimeEnd() As String
            Get
                Return CType(Me("KalenderWorkTimeEnd"), String)
            End Get
            Set
                Me("KalenderWorkTimeEnd") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("08:00")>
        Public Property KalenderWorkTimeStart() As String
            Get
                Return CType(Me("KalenderWorkTimeStart"), String)
            End Get
            Set
                Me("KalenderWorkTimeStart") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property KeystorePath() As String
            Get
                Return CType(Me("KeystorePath"), String)
            End Get
            Set
                Me("KeystorePath") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property KoDatXMLFile() As String
            Get
                Return CType(Me("KoDatXMLFile"), String)
            End Get
            Set
                Me("KoDatXMLFile") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property KV_Bezirk() As String
            Get
                Return CType(Me("KV_Bezirk"), String)
            End Get
            Set
                Me("KV_Bezirk") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LastUser() As String
            Get
                Return CType(Me("LastUser"), String)
            End Get
            Set
                Me("LastUser") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property LizenzAkzeptiert() As Boolean
            Get
                Return CType(Me("LizenzAkzeptiert"), Boolean)
            End Get
            Set
                Me("LizenzAkzeptiert") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property LogInDB() As Boolean
            Get
                Return CType(Me("LogInDB"), Boolean)
            End Get
            Set
                Me("LogInDB") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property LoginLog() As Boolean
            Get
                Return CType(Me("LoginLog"), Boolean)
            End Get
            Set
                Me("LoginLog") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Ausfallrechnungen")>
        Public Property MainAusfallrechnungPath() As String
            Get
                Return CType(Me("MainAusfallrechnungPath"), String)
            End Get
            Set
                Me("MainAusfallrechnungPath") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Berichte")>
        Public Property MainBerichtePath() As String
            Get
                Return CType(Me("MainBerichtePath"), String)
            End Get
            Set
                Me("MainBerichtePath") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("DTA")>
        Public Property MainDTAPath() As String
            Get
                Return CType(Me("MainDTAPath"), String)
            End Get
            Set
                Me("MainDTAPath") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Office2007VistaGlass")>
        Public Property MainStyle() As Global.DevComponents.DotNetBar.eStyle
            Get
                Return CType(Me("MainStyle"), Global.DevComponents.DotNetBar.eStyle)
            End Get
            Set
                Me("MainStyle") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property MarkAsAbgerechnetAuto() As Boolean
            Get
                Return CType(Me("MarkAsAbgerechnetAuto"), Boolean)
            End Get
            Set
                Me("MarkAsAbgerechnetAuto") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property MDIWindowState() As Integer
            Get
                Return CType(Me("MDIWindowState"), Integer)
            End Get
            Set
                Me("MDIWindowState") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property MenuExpandButtonValue() As Boolean
            Get
                Return CType(Me("MenuExpandButtonValue"), Boolean)
            End Get
            Set
                Me("MenuExpandButtonValue") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property MenuExpanded() As Boolean
            Get
                Return CType(Me("MenuExpanded"), Boolean)
            End Get
            Set
                Me("MenuExpanded") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("50")>
        Public Property MessengerLoad() As Integer
            Get
                Return CType(Me("MessengerLoad"), Integer)
            End Get
            Set
                Me("MessengerLoad") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("10000")>
        Public Property MessengerUpdate() As Integer
            Get
                Return CType(Me("MessengerUpdate"), Integer)
            End Get
            Set
                Me("MessengerUpdate") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Vorlagen")>
        Public Property Path_Templates() As String
            Get
                Return CType(Me("Path_Templates"), String)
            End Get
            Set
                Me("Path_Templates") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property PatientDefaultTherapeutIfdnr() As Integer
            Get
                Return CType(Me("PatientDefaultTherapeutIfdnr"), Integer)
            End Get
            Set
                Me("PatientDefaultTherapeutIfdnr") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("10")>
        Public Property PKarteiSchriftgroesse() As Single
            Get
                Return CType(Me("PKarteiSchriftgroesse"), Single)
            End Get
            Set
                Me("PKarteiSchriftgroesse") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Privatrechnungen")>
        Public Property PrivRechngPath() As String
            Get
                Return CType(Me("PrivRechngPath"), String)
            End Get
            Set
                Me("PrivRechngPath") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property QATLayout() As String
            Get
                Return CType(Me("QATLayout"), String)
            End Get
            Set
                Me("QATLayout") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property ScannLastImportDir() As String
            Get
                Return CType(Me("ScannLastImportDir"), String)
            End Get
            Set
                Me("ScannLastImportDir") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("300")>
        Public Property ScannPases() As Integer
            Get
                Return CType(Me("ScannPases"), Integer)
            End Get
            Set
                Me("ScannPases") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property ScannShowAkte() As Boolean
            Get
                Return CType(Me("ScannShowAkte"), Boolean)
            End Get
            Set
                Me("ScannShowAkte") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property ScannShowArzt() As Boolean
            Get
                Return CType(Me("ScannShowArzt"), Boolean)
            End Get
            Set
                Me("ScannShowArzt") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property ScannShowKasse() As Boolean
            Get
                Return CType(Me("ScannShowKasse"), Boolean)
            End Get
            Set
                Me("ScannShowKasse") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property ScannShowPatient() As Boolean
            Get
                Return CType(Me("ScannShowPatient"), Boolean)
            End Get
            Set
                Me("ScannShowPatient") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property ScannShowVerordnung() As Boolean
            Get
                Return CType(Me("ScannShowVerordnung"), Boolean)
            End Get
            Set
                Me("ScannShowVerordnung") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Scann")>
        Public Property ScannVerordnungPath() As String
            Get
                Return CType(Me("ScannVerordnungPath"), String)
            End Get
            Set
                Me("ScannVerordnungPath") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property ShowDBUpdateHandlerDialogMessages() As Boolean
            Get
                Return CType(Me("ShowDBUpdateHandlerDialogMessages"), Boolean)
            End Get
            Set
                Me("ShowDBUpdateHandlerDialogMessages") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("300")>
        Public Property SpliterPKartei() As Integer
            Get
                Return CType(Me("SpliterPKartei"), Integer)
            End Get
            Set
                Me("SpliterPKartei") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("300")>
        Public Property SplitterAerzte() As Integer
            Get
                Return CType(Me("SplitterAerzte"), Integer)
            End Get
            Set
                Me("SplitterAerzte") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("300")>
        Public Property SplitterHMV18() As Integer
            Get
                Return CType(Me("SplitterHMV18"), Integer)
            End Get
            Set
                Me("SplitterHMV18") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("300")>
        Public Property SplitterPatienten() As Integer
            Get
                Return CType(Me("SplitterPatienten"), Integer)
            End Get
            Set
                Me("SplitterPatienten") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("300")>
        Public Property SplitterUser() As Integer
            Get
                Return CType(Me("SplitterUser"), Integer)
            End Get
            Set
                Me("SplitterUser") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property Tabelle_Alternierend() As Boolean
            Get
                Return CType(Me("Tabelle_Alternierend"), Boolean)
            End Get
            Set
                Me("Tabelle_Alternierend") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("WhiteSmoke")>
        Public Property Tabelle_Alternierend_Color() As Global.System.Drawing.Color
            Get
                Return CType(Me("Tabelle_Alternierend_Color"), Global.System.Drawing.Color)
            End Get
            Set
                Me("Tabelle_Alternierend_Color") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property TableGroupDateiExplorer302() As String
            Get
                Return CType(Me("TableGroupDateiExplorer302"), String)
            End Get
            Set
                Me("TableGroupDateiExplorer302") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property TableGroupDateiExplorerPrivatrechnung() As String
            Get
                Return CType(Me("TableGroupDateiExplorerPrivatrechnung"), String)
            End Get
            Set
                Me("TableGroupDateiExplorerPrivatrechnung") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property TerminzettelTemplate() As String
            Get
                Return CType(Me("TerminzettelTemplate"), String)
            End Get
            Set
                Me("TerminzettelTemplate") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property UpdateAuto() As Boolean
            Get
                Return CType(Me("UpdateAuto"), Boolean)
            End Get
            Set
                Me("UpdateAuto") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property DBConnectorStart() As Boolean
            Get
                Return CType(Me("DBConnectorStart"), Boolean)
            End Get
            Set
                Me("DBConnectorStart") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property UpdateServerPath() As String
            Get
                Return CType(Me("UpdateServerPath"), String)
            End Get
            Set
                Me("UpdateServerPath") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property V_Aerzte() As Boolean
            Get
                Return CType(Me("V_Aerzte"), Boolean)
            End Get
            Set
                Me("V_Aerzte") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property V_Benutzerverw() As Boolean
            Get
                Return CType(Me("V_Benutzerverw"), Boolean)
            End Get
            Set
                Me("V_Benutzerverw") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property V_Datenstellen() As Boolean
            Get
                Return CType(Me("V_Datenstellen"), Boolean)
            End Get
            Set
                Me("V_Datenstellen") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property V_HMV13() As Boolean
            Get
                Return CType(Me("V_HMV13"), Boolean)
            End Get
            Set
                Me("V_HMV13") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property V_HMV14() As Boolean
            Get
                Return CType(Me("V_HMV14"), Boolean)
            End Get
            Set
                Me("V_HMV14") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property V_HMV18() As Boolean
            Get
                Return CType(Me("V_HMV18"), Boolean)
            End Get
            Set
                Me("V_HMV18") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property V_HMVPr() As Boolean
            Get
                Return CType(Me("V_HMVPr"), Boolean)
            End Get
            Set
                Me("V_HMVPr") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property V_KKassen() As Boolean
            Get
                Return CType(Me("V_KKassen"), Boolean)
            End Get
            Set
                Me("V_KKassen") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property V_OffenePosten() As Boolean
            Get
                Return CType(Me("V_OffenePosten"), Boolean)
            End Get
            Set
                Me("V_OffenePosten") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property V_Patienten() As Boolean
            Get
                Return CType(Me("V_Patienten"), Boolean)
            End Get
            Set
                Me("V_Patienten") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property V_Praxisdaten() As Boolean
            Get
                Return CType(Me("V_Praxisdaten"), Boolean)
            End Get
            Set
                Me("V_Praxisdaten") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property V_Resorcen() As Boolean
            Get
                Return CType(Me("V_Resorcen"), Boolean)
            End Get
            Set
                Me("V_Resorcen") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property V_Startseite() As Boolean
            Get
                Return CType(Me("V_Startseite"), Boolean)
            End Get
            Set
                Me("V_Startseite") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property V_VergSaetze() As Boolean
            Get
                Return CType(Me("V_VergSaetze"), Boolean)
            End Get
            Set
                Me("V_VergSaetze") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property WebbrowserVisible() As Boolean
            Get
                Return CType(Me("WebbrowserVisible"), Boolean)
            End Get
            Set
                Me("WebbrowserVisible") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("10")>
        Public Property ZuzahlProzent() As Double
            Get
                Return CType(Me("ZuzahlProzent"), Double)
            End Get
            Set
                Me("ZuzahlProzent") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Zuzahlungsrechnungen")>
        Public Property ZuzahlRechngPath() As String
            Get
                Return CType(Me("ZuzahlRechngPath"), String)
            End Get
            Set
                Me("ZuzahlRechngPath") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("10")>
        Public Property ZuzahlRezeptgebuehr() As Double
            Get
                Return CType(Me("ZuzahlRezeptgebuehr"), Double)
            End Get
            Set
                Me("ZuzahlRezeptgebuehr") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property ZuzahlTermingenau() As Boolean
            Get
                Return CType(Me("ZuzahlTermingenau"), Boolean)
            End Get
            Set
                Me("ZuzahlTermingenau") = Value
            End Set
        End Property
    End Class
End Namespace
