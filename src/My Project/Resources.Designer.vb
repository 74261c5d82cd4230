Namespace My.Resources

    ' The program's pictures, read from Resources.resx
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("MyInvaders.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property MyinvadersBanner() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MyinvadersBanner"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HomeSec_logo_SMALL() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("HomeSec_logo_SMALL"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Saucer() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Saucer"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Row1Right1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Row1Right1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Row2Right1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Row2Right1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Row3Right1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Row3Right1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Row4Right1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Row4Right1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Row5Right1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Row5Right1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Row1Right2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Row1Right2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Row2Right2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Row2Right2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Row3Right2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Row3Right2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Row4Right2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Row4Right2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Row5Right2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Row5Right2"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
