Namespace My.Resources

    ''' <summary>The program's own images, from My Project\Resources.resx.</summary>
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then resourceMan = New Global.System.Resources.ResourceManager("IsZekasi.Resources", GetType(Resources).Assembly)
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property addfile_16x16 As Bitmap
            Get
                Return CType(ResourceManager.GetObject("addfile_16x16"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property addfile_32x32 As Bitmap
            Get
                Return CType(ResourceManager.GetObject("addfile_32x32"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close_16x16 As Bitmap
            Get
                Return CType(ResourceManager.GetObject("close_16x16"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close_32x32 As Bitmap
            Get
                Return CType(ResourceManager.GetObject("close_32x32"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property deletelist_16x16 As Bitmap
            Get
                Return CType(ResourceManager.GetObject("deletelist_16x16"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property deletelist_32x32 As Bitmap
            Get
                Return CType(ResourceManager.GetObject("deletelist_32x32"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pageinfo_16x16 As Bitmap
            Get
                Return CType(ResourceManager.GetObject("pageinfo_16x16"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property save_16x16 As Bitmap
            Get
                Return CType(ResourceManager.GetObject("save_16x16"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property save_32x32 As Bitmap
            Get
                Return CType(ResourceManager.GetObject("save_32x32"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property user_16x16 As Bitmap
            Get
                Return CType(ResourceManager.GetObject("user_16x16"), Bitmap)
            End Get
        End Property
    End Module

End Namespace
