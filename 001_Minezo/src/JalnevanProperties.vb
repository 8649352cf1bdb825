''' <summary>
''' Holds the program's configuration as one object whose annotated properties a property grid can
''' show and edit. The constructor loads each value from My.Settings, and values go back only when
''' save is called. Most setters store their value and then call setValues, which copies paths and
''' messenger values into shared Jalnevan fields, toggles controls on open forms, and ends with
''' checkValues refreshing the hints for empty paths. Because of this, setValues runs many times
''' during construction while later properties are still unset. Setting GlobalDataPath fans out into
''' eight folder properties, and assigning ResetZuzahlung runs an update on the patient table at
''' once.
''' </summary>
Public Class JalnevanProperties

    ''' <summary>
    ''' Shared by every instance and refilled by loadPrinterOffsets at the end of each constructor
    ''' run, so the most recently built instance decides its content; save never writes it back.
    ''' </summary>
    Public Shared HMVPrinterOffsets As sHMVPrinterOffsets

    ''' <summary>
    ''' Copies sixteen offset settings into the shared structure, an X and Y pair for tax and for
    ''' bar in each of the four groups, with no checks or conversion.
    ''' </summary>
    Private Sub loadPrinterOffsets()
        HMVPrinterOffsets.HMV18TaxX = My.Settings.HMV18TaxX
        HMVPrinterOffsets.HMV18TaxY = My.Settings.HMV18TaxY
        HMVPrinterOffsets.HMV18BarX = My.Settings.HMV18BarX
        HMVPrinterOffsets.HMV18BarY = My.Settings.HMV18BarY

        HMVPrinterOffsets.HMV14TaxX = My.Settings.HMV14TaxX
        HMVPrinterOffsets.HMV14TaxY = My.Settings.HMV14TaxY
        HMVPrinterOffsets.HMV14BarX = My.Settings.HMV14BarX
        HMVPrinterOffsets.HMV14BarY = My.Settings.HMV14BarY

        HMVPrinterOffsets.HMV13TaxX = My.Settings.HMV13TaxX
        HMVPrinterOffsets.HMV13TaxY = My.Settings.HMV13TaxY
        HMVPrinterOffsets.HMV13BarX = My.Settings.HMV13BarX
        HMVPrinterOffsets.HMV13BarY = My.Settings.HMV13BarY

        HMVPrinterOffsets.HMVPrTaxX = My.Settings.HMVPrTaxX
        HMVPrinterOffsets.HMVPrTaxY = My.Settings.HMVPrTaxY
        ' The Pr group reads the settings named HMVPrCodeX and HMVPrCodeY into its BarX and BarY
        ' fields, so renaming either side has to keep this pairing.
        HMVPrinterOffsets.HMVPrBarX = My.Settings.HMVPrCodeX
        HMVPrinterOffsets.HMVPrBarY = My.Settings.HMVPrCodeY
    End Sub

    ''' <summary>
    ''' The System.ComponentModel attributes only shape how the grid presents the entry: Category
    ''' groups it, and DisplayName and Description give the shown texts. The value itself reaches
    ''' My.Settings only through save.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Praxis Standort"), _
    System.ComponentModel.Description("Geben Sie den Standort der Filiale an an der sich dieser PC befindet"), _
    System.ComponentModel.DisplayName("Standort der Filiale")> _
    Public Property Standort() As Integer
        Get
            Return pStandort
        End Get
        Set(ByVal Value As Integer)
            ' setValues does not read Standort, so this call only re-pushes the other shared
            ' values and re-runs the path hints.
            pStandort = Value
            setValues()
        End Set
    End Property
    Private pStandort As Integer

    ''' <summary>
    ''' The TypeConverter named here decides which texts the grid offers and how it parses them; the
    ''' setter stores whatever string arrives without checking it.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Praxis Standort"), _
    System.ComponentModel.Description("Geben Sie das Bundesland an in dem sich ihre Praxis befindet"), _
    System.ComponentModel.DisplayName("Bundesland"), _
    System.ComponentModel.TypeConverter(GetType(getClsBundesland)), _
    System.ComponentModel.Bindable(True)> _
    Public Property Bundesland() As String
        Get
            Return pBundesland
        End Get
        Set(ByVal Value As String)
            pBundesland = Value
            setValues()
        End Set
    End Property
    Private pBundesland As String

    ''' <summary>
    ''' Like Bundesland, this value is stored as given and ends up in the KV_Bezirk setting through
    ''' save; setValues does not use it.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Praxis Standort"), _
    System.ComponentModel.Description("Geben Sie den KV Bezirk an dem ihre Praxis zugeordnet ist"), _
    System.ComponentModel.DisplayName("KV Bezirk"), _
    System.ComponentModel.TypeConverter(GetType(getClsKVBezirk)), _
    System.ComponentModel.Bindable(True)> _
    Public Property KVBezirk() As String
        Get
            Return pKVBezirk
        End Get
        Set(ByVal Value As String)
            pKVBezirk = Value
            setValues()
        End Set
    End Property
    Private pKVBezirk As String

    ''' <summary>
    ''' MainColor and CanvasColor are read into a local color parameter block in setValues, but no
    ''' form is recoloured from this class; the colors take effect through the settings written by
    ''' save.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Erscheinungsbild"), _
    System.ComponentModel.Description("Vordergrundfarbe der Menüs"), _
    System.ComponentModel.DisplayName("Vordergrundfarbe")> _
    Public Property MainColor() As Drawing.Color
        Get
            Return p_MainColor
        End Get
        Set(ByVal Value As Drawing.Color)
            p_MainColor = Value
            setValues()
        End Set
    End Property
    Private p_MainColor As Drawing.Color

    ''' <summary>
    ''' Shares its description text with MainColor but is a separate value, loaded from and saved to
    ''' BaseColorKalender.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Erscheinungsbild"), _
    System.ComponentModel.Description("Vordergrundfarbe der Menüs"), _
    System.ComponentModel.DisplayName("Vordergrundfarbe Kalender")> _
    Public Property MainColorKalender() As Drawing.Color
        Get
            Return p_MainColorKalender
        End Get
        Set(ByVal Value As Drawing.Color)
            p_MainColorKalender = Value
            setValues()
        End Set
    End Property
    Private p_MainColorKalender As Drawing.Color

    <System.ComponentModel.CategoryAttribute("Erscheinungsbild"), _
    System.ComponentModel.Description("Hintergrundfarbe der Menüs"), _
    System.ComponentModel.DisplayName("Hintergrundfarbe")> _
    Public Property CanvasColor() As Drawing.Color
        Get
            Return p_CanvasColor
        End Get
        Set(ByVal Value As Drawing.Color)
            p_CanvasColor = Value
            setValues()
        End Set
    End Property
    Private p_CanvasColor As Drawing.Color

    ''' <summary>
    ''' The style enumeration comes from the DotNetBar library; neither this setter nor setValues
    ''' applies it to a form, so it matters only once save has written MainStyle.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Erscheinungsbild"), _
    System.ComponentModel.Description("Passen Sie das Erscheinungsbild an ihren persönlichen Geschmack an."), _
    System.ComponentModel.DisplayName("Erscheinungsbild")> _
    Public Property GUIDesign() As DevComponents.DotNetBar.eStyle
        Get
            Return p_GUIDesign
        End Get
        Set(ByVal Value As DevComponents.DotNetBar.eStyle)
            p_GUIDesign = Value
            setValues()
        End Set
    End Property
    Private p_GUIDesign As DevComponents.DotNetBar.eStyle

    ''' <summary>
    ''' Unlike most settings here, this one has an immediate effect: setValues shows or hides the
    ''' browser control on FormExplorer on every call, so a change is visible before save runs.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Erscheinungsbild"), _
    System.ComponentModel.Description("Geben Sie an ob auf der Startseite ein Webbrowser angezeigt werden soll, der die aktuelle ALGE Homepage anzeigt"), _
    System.ComponentModel.DisplayName("Webbrowser auf der Startseite sichtbar"), _
    System.ComponentModel.TypeConverter(GetType(YesNoConverter))> _
    Public Property WebbrowserVisible() As Boolean
        Get
            Return p_WebbrowserVisible
        End Get
        Set(ByVal Value As Boolean)
            p_WebbrowserVisible = Value
            setValues()
        End Set
    End Property
    Private p_WebbrowserVisible As Boolean

    ''' <summary>
    ''' Stored for the next start through the V_Startseite setting; setValues does not read it.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Erscheinungsbild"), _
    System.ComponentModel.Description("Geben Sie an ob die Startseite beim Start von ALGE angezeigt werden soll oder nicht"), _
    System.ComponentModel.DisplayName("Startseite anzeigen"), _
    System.ComponentModel.TypeConverter(GetType(YesNoConverter))> _
    Public Property StartseiteAnzeigen() As Boolean
        Get
            Return p_StartseiteAnzeigen
        End Get
        Set(ByVal Value As Boolean)
            p_StartseiteAnzeigen = Value
            setValues()
        End Set
    End Property
    Private p_StartseiteAnzeigen As Boolean

    ''' <summary>
    ''' setValues switches two buttons on mainForm, ButtonItemDebug and ButtonItemEGK, together from
    ''' this single flag.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Debug"), _
    System.ComponentModel.Description("Debugmenu sichtbar"), _
    System.ComponentModel.DisplayName("Debugmenu sichtbar"), _
    System.ComponentModel.TypeConverter(GetType(YesNoConverter))> _
    Public Property DebugVisible() As Boolean
        Get
            Return p_DebugVisible
        End Get
        Set(ByVal Value As Boolean)
            p_DebugVisible = Value
            setValues()
        End Set
    End Property
    Private p_DebugVisible As Boolean

    ''' <summary>
    ''' Only stored and saved as LogInDB; setValues does not look at it, so logging code has to read
    ''' the saved setting or this property.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Debug"), _
    System.ComponentModel.Description("Logfile in Datenbank"), _
    System.ComponentModel.DisplayName("Schreibt Logfile Infos in die Datenbank"), _
    System.ComponentModel.TypeConverter(GetType(YesNoConverter))> _
    Public Property LogInDB() As Boolean
        Get
            Return p_LogInDB
        End Get
        Set(ByVal Value As Boolean)
            p_LogInDB = Value
            setValues()
        End Set
    End Property
    Private p_LogInDB As Boolean

    ''' <summary>
    ''' The display name and description are swapped compared with the other entries, but the value
    ''' is used the same way: stored here and saved as LoginLog.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Debug"), _
    System.ComponentModel.Description("Benutzeranmeldung in Logfile speichern"), _
    System.ComponentModel.DisplayName("Schreibt eine Info in das Logfile wenn sich ein Benutzer anmeldet"), _
   System.ComponentModel.TypeConverter(GetType(YesNoConverter))> _
    Public Property LoginLog() As Boolean
        Get
            Return p_LoginLog
        End Get
        Set(ByVal Value As Boolean)
            p_LoginLog = Value
            setValues()
        End Set
    End Property
    Private p_LoginLog As Boolean

    ''' <summary>
    ''' This setter does not call setValues, so the change stays on this object until save writes
    ''' Tabelle_Alternierend.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Tabellen"), _
    System.ComponentModel.Description("Geben Sie 'True' wenn Sie Zeilen in Tabellen mit alternierenden Farben einfärben wollen. Dies erhöht die lesbarkeit langer Tabellen."), _
    System.ComponentModel.DisplayName("Tabellenzeilen alternierend einfärben"), _
    System.ComponentModel.TypeConverter(GetType(YesNoConverter))> _
    Public Property TabelleAlternierend() As Boolean
        Get
            Return p_TableAlternierend
        End Get
        Set(ByVal Value As Boolean)
            p_TableAlternierend = Value
        End Set
    End Property
    Private p_TableAlternierend As Boolean

    ''' <summary>
    ''' No setValues call here either; the color reaches the tables only through the saved
    ''' Tabelle_Alternierend_Color setting.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Tabellen"), _
    System.ComponentModel.Description("Geben Sie die Farbe an mit der jede zweite Tabellenzeile eingefärbt werden soll."), _
    System.ComponentModel.DisplayName("Farbe für alternierende Tabellen")> _
    Public Property AlternateColor() As Drawing.Color
        Get
            Return p_AlternateColor
        End Get
        Set(ByVal Value As Drawing.Color)
            p_AlternateColor = Value
        End Set
    End Property
    Private p_AlternateColor As Drawing.Color

#Region "Pfade"

    ''' <summary>
    ''' GlobalDataPath is neither read in the constructor nor written by save, so after a restart it
    ''' is Nothing again while the folder paths it produced keep their saved values.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Dateipfade"), _
    System.ComponentModel.Editor(GetType(pathSelectDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    System.ComponentModel.Description("Geben Sie hier den Pfad an in dem sich die ALGE Ablageordner befinden wenn Sie die Standart Struktur verwenden die von ALGE vorgeschlagen wird!"), _
    System.ComponentModel.DisplayName("Übergeordneter Pfad")> _
        Public Property GlobalDataPath() As String
        Get
            Return p_GlobalDataPath
        End Get
        Set(ByVal value As String)
            ' With an empty value, Path.Combine returns only the folder name, for example "DTA", a
            ' relative path that checkValues counts as set, so the hints for missing paths
            ' disappear.
            p_GlobalDataPath = value

            ' The folder names are joined as subfolders, with or without a closing separator:
            ' "D:\ALGE" gives "D:\ALGE\DTA".
            GenehmigungPath = IO.Path.Combine(p_GlobalDataPath, "Genehmigungen")
            ' Each assignment here goes through the target property's setter, so setValues and
            ' checkValues run eight times for one change, and any folder chosen by hand before is
            ' overwritten.
            DTAOutput = IO.Path.Combine(p_GlobalDataPath, "DTA")
            PrivRechngOutput = IO.Path.Combine(p_GlobalDataPath, "Privatrechnungen")
            BerichtOutput = IO.Path.Combine(p_GlobalDataPath, "Arztberichte")
            ScannOutput = IO.Path.Combine(p_GlobalDataPath, "Verordnungen")
            AusfallrechnungPath = IO.Path.Combine(p_GlobalDataPath, "Ausfallrechnungen")
            ZuzahlRechngPath = IO.Path.Combine(p_GlobalDataPath, "Zuzahlungen")
            ' The keystore folder is set too, but its hint in checkValues is read from
            ' My.Settings, so it changes only after save.
            KeystorePath = IO.Path.Combine(p_GlobalDataPath, "Keystore")
        End Set
    End Property
    Private p_GlobalDataPath As String

    ''' <summary>
    ''' setValues copies this value to Jalnevan.Template_Path; save writes the backing field
    ''' p_TemplatePath directly, which holds the same value.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Dateipfade"), _
    System.ComponentModel.Editor(GetType(pathSelectDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    System.ComponentModel.Description("Geben Sie den Dateiordner an in dem Templates/Vorlagen abgelegt sind an."), _
            System.ComponentModel.DisplayName("Templates Ablageort")> _
    Public Property TemplatePath() As String
        Get
            Return p_TemplatePath
        End Get
        Set(ByVal Value As String)
            p_TemplatePath = Value
            setValues()
        End Set
    End Property
    Private p_TemplatePath As String

    ''' <summary>
    ''' setValues forwards this to Jalnevan.Genehmigung_Path, and checkValues then sets or removes
    ''' its hint depending on whether that text is empty.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Dateipfade"), _
        System.ComponentModel.Editor(GetType(pathSelectDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    System.ComponentModel.Description("Geben Sie den Dateiordner an in dem Genehmigungsschreiben abgelegt werden sollen."), _
            System.ComponentModel.DisplayName("Genehmigungen Ablageort")> _
    Public Property GenehmigungPath() As String
        Get
            Return p_GenehmigungPath
        End Get
        Set(ByVal Value As String)
            p_GenehmigungPath = Value
            setValues()
        End Set
    End Property
    Private p_GenehmigungPath As String

    ''' <summary>
    ''' Forwarded to Jalnevan.DTA_Path on every setValues call; an empty or Nothing value raises the
    ''' DTA path hint.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Dateipfade"), _
        System.ComponentModel.Editor(GetType(pathSelectDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    System.ComponentModel.Description("Geben Sie den Dateiordner an in dem die Auftragsdateien für den Datenträgeraustausch nach $302 abgelegt werden sollen."), _
            System.ComponentModel.DisplayName("DTA Ablageort")> _
    Public Property DTAOutput() As String
        Get
            Return p_DTAOutput
        End Get
        Set(ByVal Value As String)
            p_DTAOutput = Value
            setValues()
        End Set
    End Property
    Private p_DTAOutput As String

    ''' <summary>
    ''' Forwarded to Jalnevan.PrivRg_Path and checked for emptiness like the other output folders.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Dateipfade"), _
        System.ComponentModel.Editor(GetType(pathSelectDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    System.ComponentModel.Description("Geben Sie den Dateiordner an in dem Privatrechnungen abgelegt werden sollen."), _
            System.ComponentModel.DisplayName("Privatrechnungen Ablageort")> _
    Public Property PrivRechngOutput() As String
        Get
            Return p_PrivRechngOutput
        End Get
        Set(ByVal Value As String)
            p_PrivRechngOutput = Value
            setValues()
        End Set
    End Property
    Private p_PrivRechngOutput As String

    ''' <summary>
    ''' Forwarded to Jalnevan.Therapiebericht_Path, which checkValues tests for the reports hint.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Dateipfade"), _
        System.ComponentModel.Editor(GetType(pathSelectDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    System.ComponentModel.Description("Geben Sie den Dateiordner an in dem Patienten-/Arztberichte abgelegt werden sollen."), _
            System.ComponentModel.DisplayName("Berichte Ablageort")> _
    Public Property BerichtOutput() As String
        Get
            Return p_BerichtOutput
        End Get
        Set(ByVal Value As String)
            p_BerichtOutput = Value
            setValues()
        End Set
    End Property
    Private p_BerichtOutput As String

    ''' <summary>
    ''' The constructor does not copy this one to Jalnevan itself; setValues does it, as
    ''' Jalnevan.ScannVerordnung_Path.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Dateipfade"), _
        System.ComponentModel.Editor(GetType(pathSelectDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    System.ComponentModel.Description("Geben Sie den Dateiordner an in dem gescannte Verordnungen abgelegt werden sollen."), _
            System.ComponentModel.DisplayName("Verordnungen Ablageort")> _
    Public Property ScannOutput() As String
        Get
            Return p_ScannOutput
        End Get
        Set(ByVal Value As String)
            p_ScannOutput = Value
            setValues()
        End Set
    End Property
    Private p_ScannOutput As String

    ''' <summary>
    ''' Forwarded to Jalnevan.Ausfallrechnungen_Path, whose emptiness decides the matching hint.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Dateipfade"), _
        System.ComponentModel.Editor(GetType(pathSelectDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    System.ComponentModel.Description("Geben Sie den Dateiordner an in dem erzeugte Ausfallrechnungen abgelegt werden sollen."), _
            System.ComponentModel.DisplayName("Ausfallrechnungen Ablageort")> _
    Public Property AusfallrechnungPath() As String
        Get
            Return p_AusfallrechnungPath
        End Get
        Set(ByVal value As String)
            p_AusfallrechnungPath = value
            setValues()
        End Set
    End Property
    Private p_AusfallrechnungPath As String

    ''' <summary>
    ''' Forwarded to Jalnevan.ZuzahlRg_Path on each setValues call.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Dateipfade"), _
        System.ComponentModel.Editor(GetType(pathSelectDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    System.ComponentModel.Description("Geben Sie den Dateiordner an in dem erzeugte Zuzahlungsrechnungen abgelegt werden sollen."), _
            System.ComponentModel.DisplayName("Zuzahlungsrechnungen Ablageort")> _
    Public Property ZuzahlRechngPath() As String
        Get
            Return p_ZuzahlRechngPath
        End Get
        Set(ByVal value As String)
            p_ZuzahlRechngPath = value
            setValues()
        End Set
    End Property
    Private p_ZuzahlRechngPath As String

#End Region

#Region "Scannerparameter"

    ''' <summary>
    ''' The setter accepts any Integer, including zero and negative counts. The constructor converts
    ''' the saved value with CInt, and save writes the Integer back to ScannPases.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Scannerparameter"), _
    System.ComponentModel.Description("Geben Sie die maximale Anzahl der Erkennungsversuche an, die ALGE unternehmen soll un den auf die Verordnung aufgedruckten Barcode zu erkennen (Standart ca. 300)."), _
    System.ComponentModel.DisplayName("Barcode Erkennungsversuche")> _
    Public Property ImageProcessPasses() As Integer
        Get
            Return p_ImageProcessPasses
        End Get
        Set(ByVal Value As Integer)
            p_ImageProcessPasses = Value
            setValues()
        End Set
    End Property
    Private p_ImageProcessPasses As Integer

#End Region

#Region "Kalender Refresh Zyklus"

    ''' <summary>
    ''' The unit is seconds according to the description. setValues does not forward the value, so a
    ''' timer elsewhere sees it only through this property or the saved KalenderUpdateTime.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Kalender Refresh Zyklus"), _
    System.ComponentModel.Description("Geben Sie die Zeit in Sekunden an nachdem der Kalender nach neuen Terminen suchen soll"), _
    System.ComponentModel.DisplayName("Kalender Update Zyklus")> _
    Public Property KalenderRefresh() As Integer
        Get
            Return p_KalenderUpdateTime
        End Get
        Set(ByVal Value As Integer)
            p_KalenderUpdateTime = Value
            setValues()
        End Set
    End Property
    Private p_KalenderUpdateTime As Integer

#End Region

#Region "Kostenträgerdatei"

    ''' <summary>
    ''' Stored as chosen and saved as EdiParseExe; setValues does not pass it on.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Kostenträgerdatei"), _
        System.ComponentModel.Editor(GetType(pathSelectDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    System.ComponentModel.Description("Geben Sie den Dateiordner an in dem Sich der Edifact Parser (Ko2XML.exe) befindet."), _
        System.ComponentModel.DisplayName("Pfad auf Edifact Parser")> _
     Public Property EdiParseExe() As String
        Get
            Return p_EdiParserExe
        End Get
        Set(ByVal value As String)
            p_EdiParserExe = value
            setValues()
        End Set
    End Property
    Private p_EdiParserExe As String

    ''' <summary>
    ''' setKoDatFile below sets this property and also persists it at once, while a change made
    ''' through the grid waits for save.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Kostenträgerdatei"), _
        System.ComponentModel.Editor(GetType(fileSelectDialogKoDatXML), GetType(System.Drawing.Design.UITypeEditor)), _
     System.ComponentModel.Description("Geben Sie die zu verwendende Kostenträgerdatei im XML Format an"), _
     System.ComponentModel.DisplayName("Kostenträgerdatei")> _
    Public Property KoDatFile() As String
        Get
            Return p_KoDatFile
        End Get
        Set(ByVal Value As String)
            p_KoDatFile = Value
            setValues()
        End Set
    End Property
    Private p_KoDatFile As String

#End Region

#Region "Terminzettel"

    ''' <summary>
    ''' Stored and saved as TerminzettelTemplate; the value is a file path chosen with a file dialog
    ''' and is not checked here.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Terminzettel"), _
        System.ComponentModel.Editor(GetType(fileSelectDialog), GetType(System.Drawing.Design.UITypeEditor)), _
     System.ComponentModel.Description("Geben Sie das zu verwendende Template im RTF Format ein"), _
     System.ComponentModel.DisplayName("Terminzettel Template")> _
    Public Property TerminzettelTemplate() As String
        Get
            Return p_TerminzettelTemplate
        End Get
        Set(ByVal Value As String)
            p_TerminzettelTemplate = Value
            setValues()
        End Set
    End Property
    Private p_TerminzettelTemplate As String

#End Region


    ''' <summary>
    ''' Unlike the grid setters, this writes the file name to My.Settings and saves at once.
    ''' My.Settings.Save persists every value My.Settings currently holds. Properties changed only
    ''' on this object stay unsaved until save copies them over. setValues runs twice: once inside
    ''' the KoDatFile setter and once after the save.
    ''' </summary>
    Public Sub setKoDatFile(File As String)
        Me.KoDatFile = File
        My.Settings.KoDatXMLFile = File
        My.Settings.Save()
        setValues()
    End Sub

#Region "Zuzahlung"

    ''' <summary>
    ''' setValues turns this flag into exactly one of two hint texts, so switching it changes the
    ''' visible hint right away.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Zuzahlung"), _
   System.ComponentModel.Description("Die Termingenaue Zuzahlungsberechnung prüft den Zuzahlungsstatus des Patienten zu jedem Behandlungstermin"), _
   System.ComponentModel.DisplayName("Termingenaue Zuzahlungsberechnung"), _
   System.ComponentModel.TypeConverter(GetType(YesNoConverter))> _
    Public Property ZuzahlungTermingenau() As Boolean
        Get
            Return b_ZuzahlungTermingenau
        End Get
        Set(ByVal Value As Boolean)
            b_ZuzahlungTermingenau = Value
            setValues()
        End Set
    End Property
    Private b_ZuzahlungTermingenau As Boolean

    ''' <summary>
    ''' Stored as a Double in euros and saved as ZuzahlRezeptgebuehr; the setter does not check its
    ''' range.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Zuzahlung"), _
    System.ComponentModel.Description("Vom Patienten einmahlig zu bezahlende Rezeptgebür in Euro"), _
    System.ComponentModel.DisplayName("Rezeptgebühr in Euro")> _
    Public Property Rezeptgebuehr() As Double
        Get
            Return d_Rezeptgebuehr
        End Get
        Set(ByVal Value As Double)
            d_Rezeptgebuehr = Value
            setValues()
        End Set
    End Property
    Private d_Rezeptgebuehr As Double

    ''' <summary>
    ''' Kept as text although the setting is a number. The constructor converts it with CStr and
    ''' save converts it back with CDbl, both using the current culture. For example, 12.5 becomes
    ''' "12,5" under a German culture and parses back to 12.5.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Zuzahlung"), _
    System.ComponentModel.Description("Prozentuale Beteiligung des Patienten an den Heilmittelkosten"), _
    System.ComponentModel.DisplayName("Prozentsatz")> _
    Public Property Prozentsatz() As String
        Get
            Return d_Prozentsatz
        End Get
        Set(ByVal Value As String)
            d_Prozentsatz = Value
            setValues()
        End Set
    End Property
    Private d_Prozentsatz As String

    ''' <summary>
    ''' Clears the exemption flag and its start date for every patient whose Frei is 1, in one
    ''' statement, with no way to undo it from here. It returns False when the update fails or on
    ''' any exception and True otherwise. The patient form is only reloaded once the update is done.
    ''' </summary>
    Private Function resetBefreiung() As Boolean
        ' The statement is a fixed text with no user input, and it affects every row with Frei = 1
        ' at once.
        Dim sqlCommand As String = "UPDATE [dbo].[Patienten] SET [Frei] = 0 ,[befreit_ab] = NULL WHERE [Frei] = 1"
        Dim bol = False
        Try
            ' Returning inside the Try skips the reload, so the patient form keeps its old data
            ' when the update reports failure.
            If Not sql.SQL.runUpdateAtomicSql("Minezo", sqlCommand) Then Return False
            If FormPatienten.Visible Then FormPatienten.loadData()
            bol = True
        Catch ex As Exception
            bol = False
        End Try

        Return bol
    End Function

    ''' <summary>
    ''' Sets the exemption start date of every exempt patient to the first of January of the current
    ''' year and leaves Frei unchanged. It returns False only when runUpdateAtomicSql reports
    ''' failure. An exception is caught and the function still returns True.
    ''' </summary>
    Private Function extendBefreiung() As Boolean

        Dim year As Integer = DateTime.Now.Year
        ' DateTime.Parse reads "01.01." plus the year with the current culture; since day and
        ' month are both 01, either day-month order gives the first of January.
        Dim firstDay As DateTime = DateTime.Parse("01.01." + year.ToString)
        ' For year Y the literal becomes 'Y-01-01', and T-SQL style 120 reads that yyyy-mm-dd form
        ' regardless of the server's language setting.
        Dim sqlcommand = "UPDATE [dbo].[Patienten] SET [befreit_ab] = CONVERT(DATETIME,'" + firstDay.ToString("yyyy-MM-dd") + "', 120) WHERE [Frei] = 1"

        Try
            If Not sql.SQL.runUpdateAtomicSql("Minezo", sqlcommand) Then Return False
            ' The open patient form is reloaded only when it is visible, so a hidden form loads
            ' fresh data the next time its own code asks for it.
            If FormPatienten.Visible Then FormPatienten.loadData()
        Catch ex As Exception

        End Try
        Return True
    End Function

    ''' <summary>
    ''' Acts as a command rather than a stored value. Assigning one of the two choices from
    ''' tools.globalData.resetBefreiung runs the matching database update, and the getter then
    ''' returns the result text instead of the choice. No setValues call and no save are involved.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Zuzahlung"), _
    System.ComponentModel.Description("Zuzahlungsbefreiungen rücksetzen bzw. verlängern"), _
    System.ComponentModel.DisplayName("Zuzahlung rücksetzen"), _
    System.ComponentModel.TypeConverter(GetType(getBefreiungenReset)), _
    System.ComponentModel.Bindable(True)> _
    Public Property ResetZuzahlung() As String
        Get
            Return d_resetZuzahlung
        End Get
        Set(ByVal Value As String)
            ' Any other value, including Nothing, matches neither branch, leaves success False and
            ' ends as "fehlgeschlagen".
            Dim success As Boolean = False
            ' "arbeite..." is replaced before the setter returns, so a reader on the same thread
            ' only sees the final status.
            d_resetZuzahlung = "arbeite..."
            ' Entry 0 clears the exemptions and entry 1 moves their start date. Choosing entry 1,
            ' for example, runs extendBefreiung and shows "erfolgreich" when it returns True.
            If Value = tools.globalData.resetBefreiung(0) Then
                success = Me.resetBefreiung()
            ElseIf Value = tools.globalData.resetBefreiung(1) Then
                success = Me.extendBefreiung()
            End If

            If success Then
                d_resetZuzahlung = "erfolgreich"
            Else
                d_resetZuzahlung = "fehlgeschlagen"
            End If


        End Set
    End Property
    Private d_resetZuzahlung As String


#End Region

#Region "GPG Pfad"

    ''' <summary>
    ''' Stored without calling setValues; save writes it to the DTA_GPG_Path setting.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("GPG Installation (Gnu privacy guard)"), _
    System.ComponentModel.Description("Geben Sie den Pfad auf die GPG Installation an (z.B. Program Files (x86)\GNU\GnuPG). In diesem Ordner muss sich u.A. die Datei gpgsm.exe befinden"), _
    System.ComponentModel.DisplayName("Pfad auf GPG Installation"), _
        System.ComponentModel.Editor(GetType(pathSelectDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property GPGPath() As String
        Get
            Return p_gpg_path
        End Get
        Set(ByVal Value As String)
            p_gpg_path = Value
        End Set
    End Property
    Private p_gpg_path As String

#End Region

#Region "Keystore"

    ''' <summary>
    ''' setValues does not copy this to Jalnevan, and checkValues reads the saved setting, so the
    ''' keystore hint follows a change only after save.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Keystore"), _
        System.ComponentModel.Editor(GetType(pathSelectDialog), GetType(System.Drawing.Design.UITypeEditor)), _
            System.ComponentModel.Description("Geben Sie den Pfad auf das Verzeichnis an in dem Ihre Zertifikate gespeichert werden sollen"), _
                System.ComponentModel.DisplayName("Pfad auf den Keystore")> _
    Public Property KeystorePath() As String
        Get
            Return p_KeystorePath
        End Get
        Set(ByVal Value As String)
            p_KeystorePath = Value
            setValues()
        End Set
    End Property
    Private p_KeystorePath As String

#End Region

#Region "Abrechnung"
    ''' <summary>
    ''' Stored only; it takes effect through the MarkAsAbgerechnetAuto setting written by save.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Abrechnung"), _
        System.ComponentModel.Description("Geben Sie 'True' an wenn Verordnungen automatisch als 'abgerechnet' archiviert werden sollen nachdem die Abrechnung erstellt wurde."), _
            System.ComponentModel.DisplayName("Verordnung automatisch archivieren"), _
            System.ComponentModel.TypeConverter(GetType(YesNoConverter))> _
   Public Property AutoAbgerechnet() As Boolean
        Get
            Return p_AutoAbgerechnet
        End Get
        Set(ByVal Value As Boolean)
            p_AutoAbgerechnet = Value
        End Set
    End Property
    Private p_AutoAbgerechnet As Boolean

#End Region

#Region "Cherry ST2052Z"

    ''' <summary>
    ''' Stored only and saved as CherryeGKDriverPath; nothing in this class uses the path.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Cherry ST2052UGZ"), _
    System.ComponentModel.Description("Geben Sie den Pfad auf die Cherry eGk Terminal Software an."), _
                System.ComponentModel.DisplayName("Cherry ST2052 Treiber Pfad"), _
        System.ComponentModel.Editor(GetType(pathSelectDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property cherryDriverPath() As String
        Get
            Return p_cherryDriverPath
        End Get
        Set(ByVal Value As String)
            p_cherryDriverPath = Value
        End Set
    End Property
    Private p_cherryDriverPath As String

#End Region

#Region "DB Verbindungsassistent"

    ''' <summary>
    ''' Read again from the DBConnectorStart setting in the next constructor run, so it matters only
    ''' after save and a restart of the program.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("DB Verbindungsassistent"), _
        System.ComponentModel.Description("Geben Sie 'Ja' an wenn beim nächsten Start von ALGE der Datenbank-Verbindungsassistent ausgeführt werden soll"), _
       System.ComponentModel.DisplayName("Verbindungsassistent beim nächsten Start ausführen"), _
       System.ComponentModel.TypeConverter(GetType(YesNoConverter))> _
    Public Property DBConnectorStart() As Boolean
        Get
            Return p_DBConnectorStart
        End Get
        Set(ByVal Value As Boolean)
            p_DBConnectorStart = Value
        End Set
    End Property
    Private p_DBConnectorStart As Boolean


#End Region

#Region "ALGE Messenger"

    ''' <summary>
    ''' setValues copies the backing field to Jalnevan.Chat_Update_Intervall; the description gives
    ''' the unit as milliseconds.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("ALGE Messenger"), _
    System.ComponentModel.Description("Zeit im ms bis zur nächsten Aktualisierung des Messenger Verlaufs"), _
        System.ComponentModel.DisplayName("Update Zyklus")> _
    Public Property MessengerUpdateCycle() As Integer
        Get
            Return p_MessengerUpdateCycle
        End Get
        Set(ByVal Value As Integer)
            p_MessengerUpdateCycle = Value
            setValues()
        End Set
    End Property
    Private p_MessengerUpdateCycle As Integer

    ''' <summary>
    ''' setValues copies this count to Jalnevan.Chat_Read_Head each time it runs.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("ALGE Messenger"), _
    System.ComponentModel.Description("Anzahl der Nachrichten die maximal angezeigt werden"), _
        System.ComponentModel.DisplayName("Anzahl Nachrichten in der Anzeige")> _
    Public Property MessengerLoad() As Integer
        Get
            Return p_MessengerLoad
        End Get
        Set(ByVal Value As Integer)
            p_MessengerLoad = Value
            setValues()
        End Set
    End Property
    Private p_MessengerLoad As Integer

#End Region

#Region "Jalnevan Updatemanager"

    ''' <summary>
    ''' Stored only and saved as UpdateServerPath; no check on its form is made here.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Update Manager"), _
    System.ComponentModel.Description("URL des Update Servers"), _
        System.ComponentModel.DisplayName("Update Manager Server Pfad")> _
    Public Property UpdateManagerServerPath() As String
        Get
            Return p_UpdateManagerServerPath
        End Get
        Set(ByVal Value As String)
            p_UpdateManagerServerPath = Value
        End Set
    End Property
    Private p_UpdateManagerServerPath As String

    ''' <summary>
    ''' Stored only and saved as UpdateAuto, with no setValues call.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Update Manager"), _
           System.ComponentModel.Description("Automatische Updates zulassen"), _
               System.ComponentModel.DisplayName("Automatische Updates"), _
                   System.ComponentModel.TypeConverter(GetType(YesNoConverter))> _
    Public Property UpdateManagerAuto() As Boolean
        Get
            Return p_UpdateManagerAuto
        End Get
        Set(ByVal Value As Boolean)
            p_UpdateManagerAuto = Value
        End Set
    End Property
    Private p_UpdateManagerAuto As Boolean


#End Region

    ''' <summary>
    ''' Almost every line goes through a setter that calls setValues, so setValues and checkValues
    ''' run again and again while the later properties are still Nothing or zero. In VB string
    ''' comparison Nothing equals "", so an unset path keeps its hint until its own assignment runs
    ''' setValues again. Each run also touches controls on FormExplorer and mainForm, so those must
    ''' be reachable while this object is built.
    ''' </summary>
    Public Sub New()

        ' The first setValues call happens here, with every path still Nothing, so all path hints
        ' are set at this point.
        Me.GUIDesign = My.Settings.MainStyle
        Me.MainColor = My.Settings.BaseColor
        Me.CanvasColor = My.Settings.CanvasColor
        Me.MainColorKalender = My.Settings.BaseColorKalender
        Me.WebbrowserVisible = My.Settings.WebbrowserVisible

        Me.GenehmigungPath = My.Settings.GenehmigungenPath
        Jalnevan.Genehmigung_Path = Me.GenehmigungPath

        Me.DTAOutput = My.Settings.MainDTAPath
        Jalnevan.DTA_Path = Me.DTAOutput

        Me.BerichtOutput = My.Settings.MainBerichtePath
        Jalnevan.Therapiebericht_Path = Me.BerichtOutput

        Me.PrivRechngOutput = My.Settings.PrivRechngPath
        Jalnevan.PrivRg_Path = Me.PrivRechngOutput

        Me.ZuzahlRechngPath = My.Settings.ZuzahlRechngPath
        Jalnevan.ZuzahlRg_Path = Me.ZuzahlRechngPath


        Me.TemplatePath = My.Settings.Path_Templates
        Jalnevan.Template_Path = Jalnevan.Template_Path

        ' CInt rounds a fractional setting to the nearest integer, sending halves to the even one,
        ' so 2.5 gives 2.
        Me.ImageProcessPasses = CInt(My.Settings.ScannPases)
        Me.ScannOutput = My.Settings.ScannVerordnungPath

        Me.AusfallrechnungPath = My.Settings.MainAusfallrechnungPath
        Jalnevan.Ausfallrechnungen_Path = Me.AusfallrechnungPath

        Me.EdiParseExe = My.Settings.EdiParseExe
        Me.KoDatFile = My.Settings.KoDatXMLFile
        Me.TerminzettelTemplate = My.Settings.TerminzettelTemplate

        Me.ZuzahlungTermingenau = My.Settings.ZuzahlTermingenau
        Me.Rezeptgebuehr = My.Settings.ZuzahlRezeptgebuehr
        ' CStr formats the number with the current culture, which is the form save expects when it
        ' parses the text back.
        Me.Prozentsatz = CStr(My.Settings.ZuzahlProzent)

        Me.GPGPath = My.Settings.DTA_GPG_Path

        Me.AutoAbgerechnet = My.Settings.MarkAsAbgerechnetAuto

        Me.TabelleAlternierend = My.Settings.Tabelle_Alternierend
        Me.AlternateColor = My.Settings.Tabelle_Alternierend_Color

        Me.cherryDriverPath = My.Settings.CherryeGKDriverPath

        ' The order of these three lines does not matter, because setValues reads none of the
        ' location values.
        Me.Bundesland = My.Settings.Bundesland
        Me.KVBezirk = My.Settings.KV_Bezirk
        Me.Standort = My.Settings.FilialStandort

        'DebugParams

        Me.DebugVisible = My.Settings.DebugVisible
        Me.LogInDB = My.Settings.LogInDB
        Me.LoginLog = My.Settings.LoginLog

        Me.KeystorePath = My.Settings.KeystorePath

        Me.StartseiteAnzeigen = My.Settings.V_Startseite

        '-----Kalender------
        Me.KalenderRefresh = My.Settings.KalenderUpdateTime

        '--------Messenger----
        Me.MessengerUpdateCycle = My.Settings.MessengerUpdate
        Me.MessengerLoad = My.Settings.MessengerLoad

        ' -----------Update Manager --------
        Me.UpdateManagerServerPath = My.Settings.UpdateServerPath
        Me.UpdateManagerAuto = My.Settings.UpdateAuto
        Me.DBConnectorStart = My.Settings.DBConnectorStart
        ' The offsets are loaded last; they do not depend on any property set above.
        loadPrinterOffsets()

    End Sub

    ''' <summary>
    ''' Copies the persisted properties back into My.Settings and writes them all with one Save at
    ''' the end. GlobalDataPath is not among them; the folder paths it produced are.
    ''' </summary>
    Public Sub save()
        My.Settings.MainStyle = Me.GUIDesign
        My.Settings.BaseColor = Me.MainColor
        My.Settings.BaseColorKalender = Me.MainColorKalender
        My.Settings.CanvasColor = Me.CanvasColor

        My.Settings.MainBerichtePath = Me.BerichtOutput
        My.Settings.GenehmigungenPath = Me.GenehmigungPath
        My.Settings.MainDTAPath = Me.DTAOutput
        My.Settings.Path_Templates = Me.p_TemplatePath
        My.Settings.ScannPases = Me.ImageProcessPasses
        My.Settings.ScannVerordnungPath = Me.ScannOutput
        My.Settings.MainAusfallrechnungPath = Me.AusfallrechnungPath
        My.Settings.EdiParseExe = Me.EdiParseExe
        My.Settings.KoDatXMLFile = Me.KoDatFile
        My.Settings.TerminzettelTemplate = Me.TerminzettelTemplate

        My.Settings.ZuzahlTermingenau = Me.ZuzahlungTermingenau
        My.Settings.ZuzahlRezeptgebuehr = Me.Rezeptgebuehr
        ' Text that CDbl cannot parse throws here. The settings assigned above then stay in memory
        ' only, because the Save call at the end is never reached.
        My.Settings.ZuzahlProzent = CDbl(Me.Prozentsatz)

        My.Settings.DTA_GPG_Path = Me.GPGPath

        My.Settings.PrivRechngPath = Me.PrivRechngOutput
        My.Settings.ZuzahlRechngPath = Me.ZuzahlRechngPath

        My.Settings.MarkAsAbgerechnetAuto = Me.AutoAbgerechnet
        My.Settings.Tabelle_Alternierend = Me.TabelleAlternierend
        My.Settings.Tabelle_Alternierend_Color = Me.AlternateColor

        My.Settings.CherryeGKDriverPath = Me.cherryDriverPath

        My.Settings.Bundesland = Me.Bundesland
        My.Settings.KV_Bezirk = Me.KVBezirk
        My.Settings.FilialStandort = Me.Standort

        My.Settings.WebbrowserVisible = Me.WebbrowserVisible

        'DebugParams
        My.Settings.DebugVisible = Me.DebugVisible
        My.Settings.LogInDB = Me.LogInDB
        My.Settings.LoginLog = Me.LoginLog

        My.Settings.KeystorePath = Me.KeystorePath

        My.Settings.V_Startseite = Me.StartseiteAnzeigen

        'Kalender
        My.Settings.KalenderUpdateTime = Me.KalenderRefresh

        ' Messenger
        My.Settings.MessengerUpdate = MessengerUpdateCycle
        My.Settings.MessengerLoad = MessengerLoad
        ' Update Manager
        My.Settings.UpdateServerPath = Me.UpdateManagerServerPath
        My.Settings.UpdateAuto = Me.UpdateManagerAuto
        My.Settings.DBConnectorStart = Me.DBConnectorStart
        ' Nothing is written to storage before this call, so an exception earlier in save leaves
        ' the stored settings as they were.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Pushes the current property values into the shared Jalnevan fields and the open forms, then
    ''' refreshes the hint texts. It is called from almost every setter, so it has to work on partly
    ''' filled values.
    ''' </summary>
    Public Sub setValues()
        Dim params As DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters
        'Grundfarbe des programms setzen
        params.BaseColor = MainColor

        'Hintergrundfarbe des programms setzen
        params.CanvasColor = CanvasColor

        ' The Jalnevan fields are overwritten on every call, so a value set there by other code is
        ' replaced by this object's value the next time any setter runs.
        Jalnevan.DTA_Path = Me.DTAOutput

        Jalnevan.Genehmigung_Path = Me.GenehmigungPath
        Jalnevan.Therapiebericht_Path = Me.BerichtOutput
        Jalnevan.ScannVerordnung_Path = Me.ScannOutput


        Jalnevan.Ausfallrechnungen_Path = Me.AusfallrechnungPath
        Jalnevan.PrivRg_Path = Me.PrivRechngOutput
        Jalnevan.ZuzahlRg_Path = Me.ZuzahlRechngPath

        ' Goes through the property getter, which returns the same backing field that save writes.
        Jalnevan.Template_Path = TemplatePath

        ' Exactly one of the two calculation hints stays set: the opposite hint is removed before
        ' the matching one is set, so switching back and forth never leaves both.
        If ZuzahlungTermingenau = True Then
            StaticText.RemoveHinweisText(StaticText.Idx_ZuzahlungsberechnungNachAnlage)
            StaticText.SetHinweisText(StaticText.Idx_ZuzahlungsberechnungTermingenau)
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_ZuzahlungsberechnungTermingenau)
            StaticText.SetHinweisText(StaticText.Idx_ZuzahlungsberechnungNachAnlage)
        End If


        ' Runs on every setValues call, not only when WebbrowserVisible changes, so the control is
        ' reset to this value whenever any setter fires.
        If WebbrowserVisible Then
            FormExplorer.WebBrowser1.Visible = True
        Else
            FormExplorer.WebBrowser1.Visible = False
        End If

        ' Both buttons follow this one flag, so neither can be shown on its own through this
        ' class.
        If DebugVisible Then
            mainForm.ButtonItemDebug.Visible = True
            mainForm.ButtonItemEGK.Visible = True
        Else
            mainForm.ButtonItemDebug.Visible = False
            mainForm.ButtonItemEGK.Visible = False
        End If

        'Messenger
        Jalnevan.Chat_Read_Head = Me.p_MessengerLoad
        Jalnevan.Chat_Update_Intervall = Me.p_MessengerUpdateCycle

        ' Runs last, so the hints reflect the Jalnevan paths that were just assigned above.
        checkValues()

    End Sub

    ''' <summary>
    ''' For each path, an empty value sets its hint and any other value removes it. Nothing counts
    ''' as empty under VB's = comparison. Repeated calls therefore give the same hint state, and the
    ''' order of the checks does not matter.
    ''' </summary>
    Public Sub checkValues()

        ' The checks read the Jalnevan fields rather than this object's properties, so they
        ' reflect whatever setValues or other code last stored there.
        If Jalnevan.Genehmigung_Path = "" Then
            StaticText.SetHinweisText(StaticText.Idx_Config_Genehmigungen_Path)
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_Config_Genehmigungen_Path)
        End If

        If Jalnevan.DTA_Path = "" Then
            StaticText.SetHinweisText(StaticText.Idx_Config_DTA_Path)
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_Config_DTA_Path)
        End If

        If Jalnevan.Therapiebericht_Path = "" Then
            StaticText.SetHinweisText(StaticText.Idx_Config_Berichte_Path)
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_Config_Berichte_Path)
        End If


        If Jalnevan.ScannVerordnung_Path = "" Then
            StaticText.SetHinweisText(StaticText.Idx_Config_Verordnungen_Path)
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_Config_Verordnungen_Path)
        End If

        If Jalnevan.Ausfallrechnungen_Path = "" Then
            StaticText.SetHinweisText(StaticText.Idx_Config_Ausfallrechnung_Path)
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_Config_Ausfallrechnung_Path)
        End If

        If Jalnevan.PrivRg_Path = "" Then
            StaticText.SetHinweisText(StaticText.Idx_Config_PrivRechng_Path)
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_Config_PrivRechng_Path)
        End If

        If Jalnevan.ZuzahlRg_Path = "" Then
            StaticText.SetHinweisText(StaticText.Idx_Config_ZuzahlRg_Path)
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_Config_ZuzahlRg_Path)
        End If

        If Jalnevan.Template_Path = "" Then
            StaticText.SetHinweisText(StaticText.Idx_Config_Template_Path)
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_Config_Template_Path)
        End If

        ' The keystore check reads My.Settings directly, so an unsaved KeystorePath on this object
        ' does not change the hint until save has run.
        If My.Settings.KeystorePath = "" Then
            StaticText.SetHinweisText(StaticText.Idx_Config_Keystore_Path)
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_Config_Keystore_Path)
        End If

    End Sub

End Class
