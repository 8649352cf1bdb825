Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("X509.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property key_solid() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("key_solid"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ssl_certificates() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ssl_certificates"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
