Namespace My.Resources

    'The project's images and sounds, read from Resources.resx. pinpon and _11 to _47 are read
    'by name through ResourceManager.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Free_Otomechan.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property onpu() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("onpu"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hatena() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hatena"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hojosen1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hojosen1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property startshiyou() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("startshiyou"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property machigai() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("machigai"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property seikai() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("seikai"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gosen() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gosen"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property title() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("title"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property jikangire() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("jikangire"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property otsukaresama() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("otsukaresama"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bu() As Global.System.IO.Stream
            Get
                Return CType(ResourceManager.GetObject("bu"), Global.System.IO.Stream)
            End Get
        End Property

        Friend ReadOnly Property jikangire_w() As Global.System.IO.Stream
            Get
                Return CType(ResourceManager.GetObject("jikangire_w"), Global.System.IO.Stream)
            End Get
        End Property

        Friend ReadOnly Property fanfare() As Global.System.IO.Stream
            Get
                Return CType(ResourceManager.GetObject("fanfare"), Global.System.IO.Stream)
            End Get
        End Property
    End Module
End Namespace
