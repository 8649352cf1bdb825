''' <summary>
''' The rest of module Jalnevan (Jalnevan.vb): the shared message boxes, the program's paths and state, the logged-in
''' user and the small helpers that the forms and the plug-ins (Minezo.Jalnevan.UserErr / UserMessageYesNo) call.
''' </summary>
Partial Public Module Jalnevan

    ''' <summary>The logged-in user, filled by FormLogin from the Benutzer row.</summary>
    Public Structure sCurrentUser
        Public UserName As String
        Public UserIDX As Integer
        Public Rights As String
        Public LEGruppe As String
        Public Kalenderfarbe As String
    End Structure
    Public currentUser As sCurrentUser

    ''' <summary>Version shown in the status bar and the error mails: 0 and the build set (changeset.changesetID), as FormSendFatalError prints them.</summary>
    Public Const VERSION_MAJOR As Integer = 0
    Public Const VERSION_MINOR As Integer = changeset.changesetID

    ''' <summary>The program's folder (set by main.Main); eula.rtf, plugins\ and ContextHelp\ lie below it.</summary>
    Public EXEC_PATH As String = Application.StartupPath

    ' Output and template folders, set from the settings by JalnevanProperties.
    Public DTA_Path As String = ""
    Public PrivRg_Path As String = ""
    Public Template_Path As String = ""
    Public Therapiebericht_Path As String = ""
    Public ZuzahlRg_Path As String = ""
    Public Ausfallrechnungen_Path As String = ""
    Public Genehmigung_Path As String = ""
    Public ScannVerordnung_Path As String = ""

    ''' <summary>The parts of the connection string split at ";" (SplashScreen); item 1 is "Data Source=host".</summary>
    Public DatabaseInfo() As String
    ''' <summary>The database version read at start (dbcheck).</summary>
    Public akuelle_Database As String = ""
    ''' <summary>Licensee, line 1 of the licence file (lizenzmanager).</summary>
    Public lizenznehmer As String = ""
    ''' <summary>The splash screen's log of the start.</summary>
    Public StartProtokoll As String = ""
    ''' <summary>When set, the calendar mails values it cannot parse.</summary>
    Public SendDebugMail As Boolean = False

    ' Update manager state (tasking, allertCustom, mainForm).
    Public sema_download_requestet As Boolean = False
    Public UpdateRequired As Boolean = False
    Public UpdatreLocation As String = ""

    ' Messenger: number of messages shown and refresh interval in ms (JalnevanProperties).
    Public Chat_Read_Head As Integer
    Public Chat_Update_Intervall As Integer = 10000

    Public Sub UserMessage(ByVal s1 As String, ByVal s2 As String)
        DevComponents.DotNetBar.MessageBoxEx.Show(s1, s2, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Public Sub UserErr(ByVal s1 As String, ByVal s2 As String)
        DevComponents.DotNetBar.MessageBoxEx.Show(s1, s2, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Public Function UserMessageYesNo(ByVal s1 As String, ByVal s2 As String) As Boolean
        Return DevComponents.DotNetBar.MessageBoxEx.Show(s1, s2, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes
    End Function

    Public Sub UserMessageAccessDenied(ByVal s1 As String, ByVal s2 As String)
        DevComponents.DotNetBar.MessageBoxEx.Show(s1, s2, MessageBoxButtons.OK, MessageBoxIcon.Stop)
    End Sub

    Public Sub UserMessageDBConnectStart(ByVal s1 As String, ByVal s2 As String)
        DevComponents.DotNetBar.MessageBoxEx.Show(s1, s2, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>A table adapter's Fill failed.</summary>
    Public Sub UserMessageDataSetFillException(ByVal ex As Exception)
        logfile.log("DataSet Fill", ex.Message)
        UserErr(ex.Message, "Datenbankfehler")
    End Sub

    ''' <summary>A list could not be loaded because the database is not reachable.</summary>
    Public Sub UserMessageDBNoConnection()
        UserErr("Keine Verbindung zur Datenbank", "Datenbankfehler")
    End Sub

    ''' <summary>
    ''' Shows the error, then the error report form (FormSendFatalError) with the text and its error ID.
    ''' </summary>
    Public Sub UserMessageFatal(ByVal s1 As String, ByVal s2 As String, ByVal errorID As Integer)
        logfile.log(s2, s1)
        UserErr(s1, s2)
        Using f As New FormSendFatalError
            f.setProtokoll(s1 & vbCrLf, errorID)
            f.ShowDialog()
        End Using
    End Sub

    ''' <summary>Ends the program at once (no database, login cancelled).</summary>
    Public Sub KillMe()
        End
    End Sub

    ''' <summary>
    ''' MD5 of the text's UTF-8 bytes as 32 upper-case hex digits: the form of Benutzer.PwdMd5 and of the licence key
    ''' source (lizenzmanager picks characters 1 to 30 from it).
    ''' </summary>
    Public Function MD5StringHash(ByVal text As String) As String
        Using md5 As System.Security.Cryptography.MD5 = System.Security.Cryptography.MD5.Create()
            Dim hash As Byte() = md5.ComputeHash(System.Text.Encoding.UTF8.GetBytes(If(text, "")))
            Return String.Concat(hash.Select(Function(b) b.ToString("X2")))
        End Using
    End Function

    ''' <summary>
    ''' Writes the bound fields into the binding source's current row, as .NET's EndEdit does; Mono's EndEdit writes
    ''' none, so a value set in code or typed into the field that still has the focus was not saved. A list that shows
    ''' no row (its value is not among its items) holds no edit and is left out, so it does not empty the value. A value
    ''' that does not parse (letters in a number field) is not written and left to the form's validation, as .NET's
    ''' bindings with formatting enabled (the designer's) do; Mono's Binding drops that setting and throws.
    ''' </summary>
    Public Sub WriteBoundFields(ByVal source As BindingSource)
        For Each b As Binding In source.CurrencyManager.Bindings
            Try
                If Not (b.PropertyName = "SelectedValue" AndAlso CType(b.Control, ListControl).SelectedValue Is Nothing) Then b.WriteValue()
            Catch
            End Try
        Next
    End Sub

    Public Function PathWithoutFilename(ByVal FullPath As String) As String
        Return IO.Path.GetDirectoryName(FullPath)
    End Function

    Public Function FileNameWithoutPath(ByVal FullPath As String) As String
        Return IO.Path.GetFileName(FullPath)
    End Function

    Public Function getMajorVersionNr() As Integer
        Return VERSION_MAJOR
    End Function

    Public Function getMinorVersionNrLokal() As Integer
        Return VERSION_MINOR
    End Function

End Module
