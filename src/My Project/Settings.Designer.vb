Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Public Shared ReadOnly Property [Default]() As MySettings = CType(Synchronized(New MySettings()), MySettings)

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property FtpServer() As String
            Get
                Return CType(Me("FtpServer"), String)
            End Get
            Set(value As String)
                Me("FtpServer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property FtpUser() As String
            Get
                Return CType(Me("FtpUser"), String)
            End Get
            Set(value As String)
                Me("FtpUser") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property FtpPassword() As String
            Get
                Return CType(Me("FtpPassword"), String)
            End Get
            Set(value As String)
                Me("FtpPassword") = value
            End Set
        End Property

    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.SpellChecker.My.MySettings
            Get
                Return Global.SpellChecker.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
