' Holds program-wide state shared by the other forms and modules: file name constants, path
' strings built when the module first initializes, input field buffers, the current user and
' patient, and loading and status flags. The fields are plain public variables with no guard, so
' whichever code writes one last decides what the rest of the program sees. The one method picks a
' text template file inside userDirData and stores it in userDirDataTextTemplate, so userDirData
' must be set before it is called.
Option Explicit On

Imports DevComponents.DotNetBar
Imports System.IO
Imports KoDat
Imports TXTextControl
Imports eGK.eGKarte
Imports VerordnugVorlagen

Module V


    Public Const MULTIKEY_ROOT As String = "Multiprivat"
    Public Const CryptoKey As String = MULTIKEY_ROOT + ".config3"
    Public Const LICENSE_ROOT As String = "Aackar.krt"
    Public Const CARD_ROOT As String = "eGK.ini"
    Public Const PIT_ROOT As String = "Pitservice"

    Public Const ALL_INI As String = "all.ini"


    Public EgkAktiv As Boolean
    ''' <summary>
    ''' These three paths join a fixed folder with the constants above, so CryptoKey yields
    ''' "E:\ProgramData\Welvino64\Multiprivat.config3".
    ''' </summary>
    Public CryptoKeyPathAndFileName As String = "E:\ProgramData\Welvino64" & "\" & CryptoKey
    Public LizenzPathAndFileName As String = "E:\ProgramData\Welvino64" & "\" & LICENSE_ROOT
    Public CardPathAndFileName As String = "E:\ProgramData\Welvino64" & "\" & CARD_ROOT
    ''' <summary>
    ''' Built from AppDataPath, which is the common application data folder combined with
    ''' APPDATA_PATH, with MULTIKEY_ROOT appended as the last segment.
    ''' </summary>
    Public MultiPrivatPathAndFileName As String = AppDataPath & "\" & MULTIKEY_ROOT
    Public Const FULL_BACKUP_PITSERVICE As String = "Pitservice.zip"
    Public Const FULLBACKUP_AUFZEICHNUNG As String = "zalg.zip"
    Public FULL_BACKUP_PITSERVICE_PATH_AND_FILE As String
    Public zalgPath As String = Path.Combine(Minezo.Jalnevan.AppDataPath, PahtName.ZALG_ONLINE)

    ' wenn true werden alle relevanten Widgets für den Zweitbefund angezeigt
    Public isdWithZweitbefund As Boolean

    Public isDatabaseCreated As Boolean

    Public activTable As String
    Public userDir As String
    Public userDirData As String
    Public userDirDataTxt As String
    Public userDirDataTextTemplate As String
    Public userDirReport As String
    Public userDirConfig As String
    Public userDirConfigMultiPrivat As String
    Public userDirTemplates As String
    Public userDirEgk As String

    ''' <summary>
    ''' VB array bounds are upper indices, so these hold 8 strings (0 to 7) and 1025 strings (0 to
    ''' 1024).
    ''' </summary>
    Public Eingabefeld(7) As String
    Public eingabeFeldAnz(1024) As String

    ' Visstat Variablen
    Public Const VISSTAT_BACKUP_FILE = "visstat.zip"
    Public Const AKTE_VISSTAT_BACKUP_FILE = "akte.zip"
    Public FULL_BACKUP_VISSTAT_PATH As String
    Public isInstalledVisstat As Boolean
    Public hasInstallationFileVisstat As Boolean
    Public AKTE_VISSTAT As String
    Public PATH_TO_VISSTAT_DATA As String

     ' allgemeine Daten

    Public success As Boolean
    Public result As String

    Public user As Long 'derzeitiger User
    Public pat As Long ' derzeitiger Patient
    Public starthour As Double
    Public endhour As Double

    Public akterowid As String ' Patient
    Public aktepass As Boolean 'für Formularswitch Patientendaten
    Public aktepass1 As Boolean 'für Formularswitch Patientendaten

    Public formloading As Boolean
    Public druckloading As Boolean
    Public loading As Boolean
    Public loading_fieldfromblock As Boolean
    Public scaninbetrieb As Boolean
    Public isNewTextAfterOpenService As Boolean
    Public changed_fieldfromblock As Boolean

    ' Print utility

    Public eigenerrowid As String
    Public blockidstring As String
    Public reporteingabefelder As Boolean
    Public Class_Print As String

    Public F_exist As Boolean = False
    Public F_len As Long
    Public upload_socket As String
    Public error_description As String
    Public filename_socket As String
    Public uploadimage As String

     ' ALGE Module
     Public KVart As String = DateAndTime.Month(Date.Now).ToString

     ' Demo Lastschrift
    Public DemoLastschrift As Boolean

    ' findet Verwendung in Visstatimport
    Public Sub SetDatatextTemplate(templateBasiswertFeld4 As String)
        ' Path.Combine throws if userDirData is still Nothing when one of the four listed names is
        ' passed, so the user directories must be set up first.
        Select Case templateBasiswertFeld4
            Case "bronchoskopie"
                userDirDataTextTemplate = Path.Combine(userDirData, "template.bro")
            Case "gastroskopie"
                userDirDataTextTemplate = Path.Combine(userDirData, "template.gas")
            Case "urologie"
                userDirDataTextTemplate = Path.Combine(userDirData, "template.uro")
            ' Zystoskopie shares the urology template file rather than having its own extension.
            Case "zystoskopie"
                userDirDataTextTemplate = Path.Combine(userDirData, "template.uro")
            ' Any other name clears the path to an empty string, so a template chosen earlier does
            ' not carry over.
            Case Else
                userDirDataTextTemplate = ""
        End Select
    End Sub
End Module
