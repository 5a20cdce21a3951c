Namespace My.Resources

    'The project's own resources, from My Project/Resources.resx: the potion colour pictures and
    'the copy sound.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Command_supporter.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _0() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_0"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _4() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_4"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _5() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_5"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _6() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_6"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _8() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_8"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _9() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_9"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_10"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_12"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_13"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_14"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property a() As Global.System.IO.Stream
            Get
                Return ResourceManager.GetStream("a")
            End Get
        End Property
    End Module
End Namespace
