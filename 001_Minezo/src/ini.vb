''' <summary>
''' Start values kept in the registry (HKCU\Software\JALNEVAN, where lizenzmanager keeps IDATE): the licence key
''' (Main_Lic_Key) and the licence file name (LIC_File) that FormLizenzen stores.
''' </summary>
Public Module ini

    Private Const RegPath As String = "Software\JALNEVAN"

    Public Sub SaveStartValueToRegistry(ByVal name As String, ByVal value As String)
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(RegPath)
            key.SetValue(name, value)
        End Using
    End Sub

    Private Function LoadStartValue(ByVal name As String) As String
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(RegPath)
            If key Is Nothing Then Return ""
            Return CStr(key.GetValue(name, ""))
        End Using
    End Function

    ''' <summary>Reads the stored licence key and file into lizenzmanager before CheckInitial runs.</summary>
    Public Sub LoadStartValues()
        lizenzmanager.ForeignMainLicKey = LoadStartValue("Main_Lic_Key")
        lizenzmanager.LICFile = LoadStartValue("LIC_File")
    End Sub

    ''' <summary>Shows the loaded values in the licence form.</summary>
    Public Sub SetStartValues()
        FormLizenzen.TextBoxMainLIC.Text = lizenzmanager.ForeignMainLicKey
        FormLizenzen.TextBoxX1Lizenzfile.Text = lizenzmanager.LICFile
    End Sub

End Module
