Namespace My.Resources

    'The images that the menu's buttons show; each is read from hcmanager.Resources.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("hcmanager.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Application_icon() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Application_icon"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sd() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sd"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property drop_box32x32() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("drop_box32x32"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property notepad() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("notepad"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property earth() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("earth"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
