Namespace My

    ''' <summary>
    ''' The program's settings; their values are in app.config. ButlerHost and ButlerPort say where
    ''' the box (or its stand-in) listens.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("DarkOrange")> _
        Public Property GUIcolor() As Global.System.Drawing.Color
            Get
                Return CType(Me("GUIcolor"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("GUIcolor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property admin() As Boolean
            Get
                Return CType(Me("admin"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("admin") = value
            End Set
        End Property

        ' 36pt: where DS-Digital is not installed, the font that stands in for it still fits the
        ' analog panel's display at that size (at 48pt it draws nothing there).
        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("DS-Digital, 36pt, style=Bold")> _
        Public Property Digital48() As Global.System.Drawing.Font
            Get
                Return CType(Me("Digital48"), Global.System.Drawing.Font)
            End Get
            Set(ByVal value As Global.System.Drawing.Font)
                Me("Digital48") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("DS-Digital, 18pt")> _
        Public Property Digita18() As Global.System.Drawing.Font
            Get
                Return CType(Me("Digita18"), Global.System.Drawing.Font)
            End Get
            Set(ByVal value As Global.System.Drawing.Font)
                Me("Digita18") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1")> _
        Public ReadOnly Property ButlerHost() As String
            Get
                Return CType(Me("ButlerHost"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("5150")> _
        Public ReadOnly Property ButlerPort() As Integer
            Get
                Return CType(Me("ButlerPort"), Integer)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Butlers.My.MySettings
            Get
                Return Global.Butlers.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
