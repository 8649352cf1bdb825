Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("RSAEncryption.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property page_key() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("page_key"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property exit13() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("exit13"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
