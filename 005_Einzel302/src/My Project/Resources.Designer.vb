Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager
        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Einzel302.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property document9() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("document9", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property done() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("done", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property exit13() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("exit13", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
