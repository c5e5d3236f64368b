Namespace My

    'User-scoped settings, kept between runs by My.Settings.Save().
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property StartupFilename() As String
            Get
                Return CType(Me("StartupFilename"), String)
            End Get
            Set(ByVal value As String)
                Me("StartupFilename") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Password() As String
            Get
                Return CType(Me("Password"), String)
            End Get
            Set(ByVal value As String)
                Me("Password") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
        Public Property Location() As Global.System.Drawing.Point
            Get
                Return CType(Me("Location"), Global.System.Drawing.Point)
            End Get
            Set(ByVal value As Global.System.Drawing.Point)
                Me("Location") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Su() As Integer
            Get
                Return CType(Me("Su"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Su") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property RememberLocation() As Boolean
            Get
                Return CType(Me("RememberLocation"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("RememberLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ObfuscatePassword() As Boolean
            Get
                Return CType(Me("ObfuscatePassword"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ObfuscatePassword") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("30")> _
        Public Property TimerInterval() As Integer
            Get
                Return CType(Me("TimerInterval"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TimerInterval") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property MinimizeToTray() As Boolean
            Get
                Return CType(Me("MinimizeToTray"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("MinimizeToTray") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("12")> _
        Public Property AutoPasswordLength() As Integer
            Get
                Return CType(Me("AutoPasswordLength"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AutoPasswordLength") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property AutoGenerateCaps() As Boolean
            Get
                Return CType(Me("AutoGenerateCaps"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoGenerateCaps") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property AutoGenerateLowerCase() As Boolean
            Get
                Return CType(Me("AutoGenerateLowerCase"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoGenerateLowerCase") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property AutoGenerateNumbers() As Boolean
            Get
                Return CType(Me("AutoGenerateNumbers"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoGenerateNumbers") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AutoGenerateExtended() As Boolean
            Get
                Return CType(Me("AutoGenerateExtended"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoGenerateExtended") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property RegistrationName() As String
            Get
                Return CType(Me("RegistrationName"), String)
            End Get
            Set(ByVal value As String)
                Me("RegistrationName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property RegistrationKey() As String
            Get
                Return CType(Me("RegistrationKey"), String)
            End Get
            Set(ByVal value As String)
                Me("RegistrationKey") = value
            End Set
        End Property

    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.ActiveKeyring.My.MySettings
            Get
                Return Global.ActiveKeyring.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
