' When the form loads, fills its rich text box with the window title and a list of module
' versions. The versions come from the sql, egkDialog, eGKarte, KoDat and MultiPrivat assemblies,
' plus the database version and build script read through sql.SQL and the CryptoSysPKI licence
' type and version. One button closes the form and the other opens the start log form.
Imports KoDat
Imports eGK
Imports CryptoSysPKI.General

Public NotInheritable Class AboutBox
    Inherits DevComponents.DotNetBar.Office2007Form

    Private Sub AboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Titel des Formulars festlegen
        Dim ApplicationTitle As String
        ' Falls back to the assembly name when no title is set; GetFileNameWithoutExtension cuts
        ' at the last dot, so an assembly name such as "Main.App" would show as "Main".
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("Info {0}", ApplicationTitle)
        RichTextBoxEx1.AppendText("Installierte Module :" + vbCrLf)
        RichTextBoxEx1.AppendText("------------------------------" + vbCrLf)

        RichTextBoxEx1.AppendText("sql.dll               : " + sql.SQL.sql_dll_Version + vbCrLf)

        RichTextBoxEx1.AppendText("egkDialog.dll         : " + egkDialog.FormEGK.egkDialog_dll_version + vbCrLf)

        RichTextBoxEx1.AppendText("eGKarte.dll           : " + eGKarte.eGKarte_dll_Version + vbCrLf)

        RichTextBoxEx1.AppendText("KoDat.dll             : " + KoDat.FormMain.KoDat_DLL_Version + vbCrLf)
        Dim BDV As String = sql.SQL.sqlReadBDVersion()
        RichTextBoxEx1.AppendText("Datenbank Version     : " + BDV + vbCrLf)

        BDV = sql.SQL.sqlReadBDBuildscript()
        RichTextBoxEx1.AppendText("Datenbank Buildscript : " + BDV + vbCrLf)
        ' Shows the APPDATA_PATH folder name constant, not the full AppDataPath built from it.
        RichTextBoxEx1.AppendText("AppdataPath : " + Jalnevan.APPDATA_PATH + vbCrLf)
        Dim l As Char = LicenceType()
        Dim v As Integer = Version()
        ' The licence character and the version number are joined with no separator between them.
        RichTextBoxEx1.AppendText("CryptoSYSPki  : " + CStr(l) + v.ToString + vbCrLf)
        RichTextBoxEx1.AppendText("MultiPrivat.dll : " + MultiPrivat.version.getVersion() + vbCrLf)

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub


    Private Sub ButtonStartprotokoll_Click(sender As Object, e As EventArgs) Handles ButtonStartprotokoll.Click
        FormStartprotokoll.Show()
    End Sub
End Class
