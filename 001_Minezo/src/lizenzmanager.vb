''' <summary>
''' Decides at startup between licensed operation, a 30-day trial and a restricted mode, and turns
''' the result into status flags and enabled module buttons. CheckInitial reads or creates a
''' first-run date in the current user's registry and computes the remaining trial days. It then
''' calls checkLicens, which reads the license file beside the executable and hashes its
''' concatenated content into mainLicKey. While reading, that file also fills modulInfo, the
''' licensee and validthrue. checkMainLICs compares the generated key with ForeignMainLicKey and
''' checks expiry, so ForeignMainLicKey must hold the expected key before CheckInitial runs. The
''' outcome lands in JalnevanLicInfo and JalnevanModuleEnable, which enableModules mirrors onto
''' mainForm.
''' </summary>
Public Module lizenzmanager
    Public mainLicKey As String
    Public Einzel302LicKey As String
    Public ForeignEinzel302LicKey As String
    Public ForeignMainLicKey As String
    Public LICFile As String
    ''' <summary>
    ''' Holds the first line of the license file, a list of module codes separated by '#' that
    ''' checkModules reads.
    ''' </summary>
    Dim modulInfo As String
    ''' <summary>
    ''' CheckInitial sets exactly one of inTestmode, inNervMode and inNormalOperation to True.
    ''' </summary>
    Structure sLicInfo
        Dim inTestmode As Boolean
        Dim inNervMode As Boolean
        Dim inNormalOperation As Boolean
        Dim restTestmode As Integer
        Dim licValid As Boolean
        Dim validThrue As String
        Dim expired As Boolean
    End Structure
    Public JalnevanLicInfo As sLicInfo

    Structure sModulEnabled
        Dim HMV18enabled As Boolean
        Dim HMV14enabled As Boolean
        Dim HMV13enabled As Boolean
        Dim HMVPRenabled As Boolean
    End Structure
    Public JalnevanModuleEnable As sModulEnabled

    Dim demoMode As Boolean = False

    ''' <summary>
    ''' Holds the sixth line (index 5) of the license file, either the literal "unbegrenzt" or a
    ''' date text for Date.Parse.
    ''' </summary>
    Dim validthrue As String = ""

    ''' <summary>
    ''' Returns -1 for valid and 0 for invalid. The license stays valid through the stored day
    ''' itself, because only a today later than that date fails. Date.Parse throws on text it cannot
    ''' read.
    ''' </summary>
    Private Function checkMainLICs() As Integer

        If String.Compare(mainLicKey, ForeignMainLicKey) <> 0 Then
            Return 0
        End If
        JalnevanLicInfo.validThrue = validthrue
        If validthrue = "unbegrenzt" Then
            Return -1
        End If
        Dim aktLic As Date = Date.Today
        Dim maxLic = Date.Parse(validthrue)
        If aktLic > maxLic Then
            JalnevanLicInfo.expired = True
            Return 0
        Else
            JalnevanLicInfo.expired = False
            Return -1
        End If

    End Function

    ''' <summary>
    ''' Returns 1 when the two keys match and 0 otherwise.
    ''' </summary>
    Private Function checkEinzel302LICs() As Integer

        If String.Compare(Einzel302LicKey, ForeignEinzel302LicKey) <> 0 Then
            Return 0
        End If
        Return 1

    End Function


    ''' <summary>
    ''' Appends every line to LIC with no separator and returns 1, or returns 0 when the file is
    ''' missing. When the file is missing, modulInfo and validthrue keep their previous values.
    ''' </summary>
    Private Function ReadLicFile(ByRef LIC As String) As Integer

        Dim fn As String
        Dim lineValue As String = ""
        Dim lineNr As Integer = 0

        fn = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetEntryAssembly().Location) & "\" & LICFile

        If System.IO.File.Exists(fn) Then
            Dim a As New System.IO.StreamReader(fn)
            Do While a.Peek <> -1
                lineValue = a.ReadLine
                If lineNr = 0 Then
                    modulInfo = lineValue
                End If
                If lineNr = 1 Then
                    lizenznehmer = lineValue
                End If
                If lineNr = 5 Then
                    validthrue = lineValue
                End If
                lineNr += 1
                LIC = LIC & lineValue
            Loop
            a.Close()
            ReadLicFile = 1
        Else
            ReadLicFile = 0
        End If
    End Function

    ''' <summary>
    ''' The key depends on the entire file content, so changing any line, including validity or
    ''' modules, changes it. Eight characters taken from fixed positions of the hash form
    ''' mainLicKey, so the hash text must be at least 31 characters long.
    ''' </summary>
    Private Function GenMainLicKey() As Integer

        Dim DummyStr As String
        Dim LIC As String = Nothing
        Dim ret As Integer
        Dim AusDummy(8) As Char
        Dim CharArray() As Char

        ret = ReadLicFile(LIC)
        If ret = 0 Then
            Return 0
        End If
        DummyStr = MD5StringHash(LIC)

        CharArray = DummyStr.ToCharArray

        AusDummy(0) = CharArray(26)
        AusDummy(1) = CharArray(17)
        AusDummy(2) = CharArray(3)
        AusDummy(3) = CharArray(30)
        AusDummy(4) = CharArray(9)
        AusDummy(5) = CharArray(22)
        AusDummy(6) = CharArray(13)
        AusDummy(7) = CharArray(1)

        mainLicKey = Convert.ToString(New String(AusDummy))
        Return 1
    End Function

    Private Sub setDemoMode()

    End Sub

    ''' <summary>
    ''' Returns False when the file is missing or the key does not match or has expired. showErrors
    ''' decides whether the user sees a message.
    ''' </summary>
    Private Function checkLicens(ByVal showErrors As Boolean) As Boolean
        'Prüfe Hauptlicence
        If GenMainLicKey() = 0 Then
            If showErrors Then
                UserErr("Das Lizenzfile wurde nicht gefunden!", "Lizenzfehler")
            End If
            Return False
        End If
        If checkMainLICs() = 0 Then
            If showErrors Then
                UserErr("Die Lizenz für das Hauptmodul ist ungültig!", "Lizenzfehler")
            End If
            Return False
        End If
        Return True
    End Function


    ''' <summary>
    ''' Prüft einen demo oder normalmodus
    ''' </summary>
    Public Function CheckInitial() As Boolean
        Dim ret As Boolean = False
        Dim testmode As Boolean = False
        'TestModus prüfen
        Dim RegKey As Microsoft.Win32.RegistryKey

        ' On the very first run the key is only created with the current time. Neither trial nor
        ' license is evaluated, so the final branch below applies for that start.
        RegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\JALNEVAN")

        If RegKey Is Nothing Then 'falls nicht gesetzt ist...
            RegKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\JALNEVAN")
            RegKey.SetValue("IDATE", DateTime.Now)
            RegKey.Close()
        Else
            Dim InitialDate As Date
            Dim RestVersuche As Integer

            ' Example: a first-run date 10 days ago leaves 20 days. At 30 days or more the result
            ' is 0, which ends the trial.
            InitialDate = CDate(RegKey.GetValue("IDATE"))
            Dim SpanValue As TimeSpan = (Date.Now.Subtract(InitialDate))
            If SpanValue.Days <= 30 Then
                RestVersuche = 30 - SpanValue.Days
            Else
                RestVersuche = 0    'testmode zulange her...
            End If
            JalnevanLicInfo.restTestmode = RestVersuche
            ' During the trial, license errors are not shown to the user. Once the trial is over,
            ' they are shown.
            If RestVersuche > 0 Then
                ret = True
                If checkLicens(False) Then
                    testmode = True
                Else
                    testmode = False
                End If
            Else
                ret = False
                If checkLicens(True) Then
                    testmode = True
                Else
                    testmode = False
                End If
            End If
        End If


        ' testmode here means a valid license. That gives normal operation with modules from the
        ' file; otherwise an active trial enables every module, and otherwise every module is
        ' disabled.
        If testmode Then
            JalnevanLicInfo.licValid = True
            JalnevanLicInfo.inTestmode = False
            JalnevanLicInfo.inNervMode = False
            JalnevanLicInfo.inNormalOperation = True
            checkModules()
        ElseIf ret Then
            JalnevanLicInfo.licValid = False
            JalnevanLicInfo.inTestmode = True
            JalnevanLicInfo.inNervMode = False
            JalnevanLicInfo.inNormalOperation = False
            setAllModulesTrue()
        Else
            JalnevanLicInfo.licValid = False
            JalnevanLicInfo.inTestmode = False
            JalnevanLicInfo.inNervMode = True
            JalnevanLicInfo.inNormalOperation = False
            setAllModulesFalse()
        End If
        enableModules()
        Return True
    End Function

    ''' <summary>
    ''' Copies each module flag onto its button on mainForm, so mainForm must already exist.
    ''' </summary>
    Private Sub enableModules()
        'PR
        If JalnevanModuleEnable.HMVPRenabled Then
            mainForm.ButtonItemHMVPr.Enabled = True
        Else
            mainForm.ButtonItemHMVPr.Enabled = False
        End If

        'HMV 13
        If JalnevanModuleEnable.HMV13enabled Then
            mainForm.ButtonItemHMV13.Enabled = True
        Else
            mainForm.ButtonItemHMV13.Enabled = False
        End If
        'HMV14
        If JalnevanModuleEnable.HMV14enabled Then
            mainForm.ButtonItemHMV14.Enabled = True
        Else
            mainForm.ButtonItemHMV14.Enabled = False
        End If
        'HMV18
        If JalnevanModuleEnable.HMV18enabled Then
            mainForm.ButtonItemHMV18.Enabled = True
        Else
            mainForm.ButtonItemHMV18.Enabled = False
        End If

    End Sub
    Private Sub setAllModulesFalse()
        JalnevanModuleEnable.HMV13enabled = False
        JalnevanModuleEnable.HMV14enabled = False
        JalnevanModuleEnable.HMV18enabled = False
        JalnevanModuleEnable.HMVPRenabled = False
    End Sub
    Private Sub setAllModulesTrue()
        JalnevanModuleEnable.HMV13enabled = True
        JalnevanModuleEnable.HMV14enabled = True
        JalnevanModuleEnable.HMV18enabled = True
        JalnevanModuleEnable.HMVPRenabled = True
    End Sub

    ''' <summary>
    ''' Clears all flags, then enables a module only for an exact, case-sensitive token without
    ''' surrounding spaces. For example, "18#PR" enables HMV18 and PR, and unknown tokens are
    ''' ignored.
    ''' </summary>
    Private Sub checkModules()
        setAllModulesFalse()
        Dim modules() As String = Split(modulInfo, "#")
        For i = 0 To modules.Length - 1
            Dim item As String = modules(i)
            Select Case item
                Case "18"
                    JalnevanModuleEnable.HMV18enabled = True
                Case "14"
                    JalnevanModuleEnable.HMV14enabled = True
                Case "13"
                    JalnevanModuleEnable.HMV13enabled = True
                Case "PR"
                    JalnevanModuleEnable.HMVPRenabled = True
            End Select
        Next
    End Sub
End Module
