Namespace My.Resources

    ''' <summary>
    ''' The program's strongly typed resources (My Project/Resources.resx). Every picture is one
    ''' blank placeholder, OldPhone a short silence, boot the bootloader stand-in's program.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Butlers.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property locate() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("locate"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Germany_Flag_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Germany_Flag_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property France_Flag_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("France_Flag_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property United_Kingdom_flag_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("United_Kingdom_flag_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Italy_Flag_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Italy_Flag_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disk() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disk"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property folder_table() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("folder_table"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property factory() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("factory"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property processor() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("processor"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _error() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_error"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sfondo_evdenia_smsb221t() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sfondo_evdenia_smsb221t"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property battery() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("battery"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property battery_plug() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("battery_plug"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property opened() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("opened"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property closed() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("closed"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property card_chip_gold() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("card_chip_gold"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property card_chip_silver() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("card_chip_silver"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property green() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("green"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property red() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("red"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property signal0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("signal0"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property signal1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("signal1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property signal2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("signal2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property signal3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("signal3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property signal4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("signal4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property signal5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("signal5"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _05v() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_05v"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _010v() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_010v"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _420ma() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_420ma"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pt100() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pt100"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pt1000() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pt1000"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Project11() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Project11"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Project12() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Project12"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property transmit_blue() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("transmit_blue"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property money() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("money"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property device() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("device"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property chipset() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("chipset"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OldPhone() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("OldPhone")
            End Get
        End Property

        Friend ReadOnly Property boot() As Byte()
            Get
                Return CType(ResourceManager.GetObject("boot"), Byte())
            End Get
        End Property
    End Module
End Namespace
