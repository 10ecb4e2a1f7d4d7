Namespace My.Resources

    ''' <summary>
    ''' The program's strongly typed resources (My Project/Resources.resx). Every picture is one
    ''' blank placeholder, OldPhone a short silence, boot the bootloader stand-in's program.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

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
                Return CType(ResourceManager.GetObject("locate", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Germany_Flag_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Germany_Flag_icon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property France_Flag_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("France_Flag_icon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property United_Kingdom_flag_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("United_Kingdom_flag_icon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Italy_Flag_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Italy_Flag_icon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disk() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disk", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property folder_table() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("folder_table", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property factory() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("factory", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property processor() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("processor", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _error() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_error", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sfondo_evdenia_smsb221t() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sfondo_evdenia_smsb221t", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property battery() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("battery", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property battery_plug() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("battery_plug", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property opened() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("opened", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property closed() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("closed", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property card_chip_gold() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("card_chip_gold", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property card_chip_silver() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("card_chip_silver", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property green() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("green", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property red() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("red", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property signal0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("signal0", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property signal1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("signal1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property signal2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("signal2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property signal3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("signal3", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property signal4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("signal4", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property signal5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("signal5", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _05v() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_05v", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _010v() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_010v", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _420ma() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_420ma", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pt100() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pt100", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pt1000() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pt1000", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Project11() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Project11", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Project12() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Project12", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property transmit_blue() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("transmit_blue", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property money() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("money", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property device() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("device", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property chipset() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("chipset", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OldPhone() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("OldPhone", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property boot() As Byte()
            Get
                Return CType(ResourceManager.GetObject("boot", resourceCulture), Byte())
            End Get
        End Property
    End Module
End Namespace
