Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager
        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Multi302.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property digital_signature_pen() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("digital_signature_pen", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property edit26() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("edit26", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property email_go() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("email_go", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property exit13() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("exit13", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property file_save_as() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("file_save_as", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property folder() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("folder", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property printer() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("printer", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property printer70() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("printer70", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property receipt_invoice() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("receipt_invoice", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property text_list_numbers1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("text_list_numbers1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
