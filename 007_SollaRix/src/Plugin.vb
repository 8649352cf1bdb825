''' <summary>
''' The plug-in's entry for Minezo: Minezo's PluginLoader finds this class in a DLL in EXEC_PATH\plugins and shows it as
''' a button; the button opens Form1.
''' </summary>
Public Class Plugin
    Implements Minezo.IPlugin

    Public ReadOnly Property Name As String Implements Minezo.IPlugin.Name
        Get
            Return "Abrechnungsverfolgung Rechenzentrum"
        End Get
    End Property

    ''' <summary>The window's icon.</summary>
    Public ReadOnly Property Image As Bitmap Implements Minezo.IPlugin.Image
        Get
            Return CType(New ComponentModel.ComponentResourceManager(GetType(Form1)).GetObject("$this.Icon"), Icon).ToBitmap()
        End Get
    End Property

    Public Sub DoSomething() Implements Minezo.IPlugin.DoSomething
        Using f As New Form1
            f.ShowDialog()
        End Using
    End Sub
End Class
