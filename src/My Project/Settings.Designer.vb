Namespace My
    ''' <summary>
    ''' The program's user settings, kept per user between runs once Save is called.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DefaultPath() As String
            Get
                Return CType(Me("DefaultPath"), String)
            End Get
            Set(ByVal value As String)
                Me("DefaultPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property LastPath() As String
            Get
                Return CType(Me("LastPath"), String)
            End Get
            Set(ByVal value As String)
                Me("LastPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property UseDefaultPath() As Boolean
            Get
                Return CType(Me("UseDefaultPath"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UseDefaultPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DefaultCompatBrowserPath() As String
            Get
                Return CType(Me("DefaultCompatBrowserPath"), String)
            End Get
            Set(ByVal value As String)
                Me("DefaultCompatBrowserPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property SaveCompatBrowserPath() As Boolean
            Get
                Return CType(Me("SaveCompatBrowserPath"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("SaveCompatBrowserPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DefaultWebConfigPath() As String
            Get
                Return CType(Me("DefaultWebConfigPath"), String)
            End Get
            Set(ByVal value As String)
                Me("DefaultWebConfigPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property SaveWebConfigPath() As Boolean
            Get
                Return CType(Me("SaveWebConfigPath"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("SaveWebConfigPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ShowSplashScreen() As Boolean
            Get
                Return CType(Me("ShowSplashScreen"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ShowSplashScreen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ShowAtStartup() As Boolean
            Get
                Return CType(Me("ShowAtStartup"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ShowAtStartup") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property doColorCode() As Boolean
            Get
                Return CType(Me("doColorCode"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("doColorCode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property UseGacUtil() As Boolean
            Get
                Return CType(Me("UseGacUtil"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UseGacUtil") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property sGacUtilPath() As String
            Get
                Return CType(Me("sGacUtilPath"), String)
            End Get
            Set(ByVal value As String)
                Me("sGacUtilPath") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.My.MySettings
            Get
                Return Global.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
