'------------------------------------------------------------------------------
' Strongly typed access to the images in My/Resources.resx.
'------------------------------------------------------------------------------
Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ClubRaffle.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property DrawNo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DrawNo"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MissingImages() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MissingImages"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property V3Logo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("V3Logo"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property alarmclock() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("alarmclock"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property arrow_curve_180() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("arrow_curve_180"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bingo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bingo"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property card_address() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("card_address"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property chest() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("chest"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property color_swatch() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("color_swatch"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cross() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cross"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property document() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("document"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property download() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("download"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property eraser() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("eraser"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fifty() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fifty"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property folder_horizontal() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("folder_horizontal"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gear() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gear"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gonext() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gonext"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hundred() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hundred"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property image() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("image"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property information() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("information"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property key_solid() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("key_solid"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property leftarrow() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("leftarrow"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property light_bulb() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("light_bulb"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lock() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("lock"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lock_unlock() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("lock_unlock"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property money_bag_dollar() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("money_bag_dollar"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property moneybag() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("moneybag"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property monitor() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("monitor"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property navigation_270() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("navigation_270"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property point() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("point"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pragmatic_logo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pragmatic_logo"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property printer() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("printer"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property question() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("question"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property reset() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("reset"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ribbon() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ribbon"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property seventyfive() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("seventyfive"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property smiley_lol() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("smiley_lol"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property star() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("star"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property star_empty() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("star_empty"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property starburst() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("starburst"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property target() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("target"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tick() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tick"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ticket() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ticket"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property trophy() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("trophy"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property twentyfive() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("twentyfive"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property uparrow() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("uparrow"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zero() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zero"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
