Namespace My
    ' The program's settings: the vendor's server, and the registered user and serial number of its licence.
    ' Their defaults can be overridden in the userSettings section of TweakSSD.exe.config.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Public Shared ReadOnly Property [Default] As MySettings = CType(Synchronized(New MySettings()), MySettings)

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://www.obnorio.example")>
        Public Property ServerURL() As String
            Get
                Return CType(Me("ServerURL"), String)
            End Get
            Set(value As String)
                Me("ServerURL") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property RegisteredUser() As String
            Get
                Return CType(Me("RegisteredUser"), String)
            End Get
            Set(value As String)
                Me("RegisteredUser") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property SerialNumber() As String
            Get
                Return CType(Me("SerialNumber"), String)
            End Get
            Set(value As String)
                Me("SerialNumber") = value
            End Set
        End Property
    End Class

    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.TweakSSD.My.MySettings
            Get
                Return Global.TweakSSD.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
