Namespace My

    'Die Einstellungen des Programms; ihre Werte stehen in App.config.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute()>
        Public ReadOnly Property BrowserURL() As String
            Get
                Return CType(Me("BrowserURL"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute()>
        Public ReadOnly Property PrivatParameter() As String
            Get
                Return CType(Me("PrivatParameter"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.ÜberwachungDerInternetseitenaufrufe.My.MySettings
            Get
                Return Global.ÜberwachungDerInternetseitenaufrufe.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
