Namespace My
    ' The program's settings: the vendor's server, and the registered user and serial number of its licence.
    ' They are read from the applicationSettings section of TweakSSD.exe.config (src/App.config).
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Public Shared ReadOnly Property [Default] As MySettings = CType(Synchronized(New MySettings()), MySettings)

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://www.obnorio.example")>
        Public ReadOnly Property ServerURL() As String
            Get
                Return CType(Me("ServerURL"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public ReadOnly Property RegisteredUser() As String
            Get
                Return CType(Me("RegisteredUser"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public ReadOnly Property SerialNumber() As String
            Get
                Return CType(Me("SerialNumber"), String)
            End Get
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
