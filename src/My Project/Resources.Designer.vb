Namespace My.Resources

    'The images in Resources.resx, read by name.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("local_hack_lab.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property ctffson() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ctffson"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aktif() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aktif"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kaydet() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Kaydet"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property atom() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("atom"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pasif() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pasif"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Okey2ı() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Okey2ı"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tekrar() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tekrar"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icon() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icon"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
