Namespace My.Resources

    'A strongly-typed resource module, for looking up the images in Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        ''' <summary>
        '''   Returns the cached ResourceManager instance used by this module.
        ''' </summary>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("NewsJunkie.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property abc32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("abc32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cbs32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cbs32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cnn32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cnn32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fox32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fox32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property msnbc321() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("msnbc321"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property news322() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("news322"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property google() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("google"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Facebook32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Facebook32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Twitter32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Twitter32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property YouTube32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("YouTube32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property featureIs() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("featureIs"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gfty32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gfty32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property newsX4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("newsX4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Drag32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Drag32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ghost32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ghost32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SquareRedX() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SquareRedX"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SquareGray() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SquareGray"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property check() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("check"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property windowsStart32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("windowsStart32"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
