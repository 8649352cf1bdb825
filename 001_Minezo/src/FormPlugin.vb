''' <summary>
''' A plug-in whose button opens its window TForm modally, with the window's icon as the button's image (the plug-ins
''' SollaRix and Rezeptarchiv). Minezo's PluginLoader finds the derived class in a DLL in EXEC_PATH\plugins.
''' </summary>
Public MustInherit Class FormPlugin(Of TForm As {Form, New})
    Implements IPlugin

    Public MustOverride ReadOnly Property Name As String Implements IPlugin.Name

    ''' <summary>The window's icon.</summary>
    Public ReadOnly Property Image As Bitmap Implements IPlugin.Image
        Get
            Return CType(New ComponentModel.ComponentResourceManager(GetType(TForm)).GetObject("$this.Icon"), Icon).ToBitmap()
        End Get
    End Property

    Public Sub DoSomething() Implements IPlugin.DoSomething
        Using f As New TForm
            f.ShowDialog()
        End Using
    End Sub
End Class
