'My.Settings: the user settings of Settings.settings, kept across restarts in the user's own settings file.
Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property WebsiteLink() As String
            Get
                Return CType(Me("WebsiteLink"), String)
            End Get
            Set(ByVal value As String)
                Me("WebsiteLink") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.ebtapp.My.MySettings
            Get
                Return Global.ebtapp.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
