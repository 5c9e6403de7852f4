Namespace My

    '''<summary>
    '''  The application's settings. Their defaults stand in App.config, which the build copies
    '''  to RadioHD.exe.config beside the program; a value there overrides the default.
    '''</summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        '''<summary>
        '''  The folder on the update server that holds version.txt and the installer.
        '''</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("https://updates.example/RadioHD/")>
        Public ReadOnly Property UpdateAddress() As String
            Get
                Return CType(Me("UpdateAddress"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Radio_HD_.My.MySettings
            Get
                Return Global.Radio_HD_.My.MySettings.Default
            End Get
        End Property
    End Module

End Namespace
