Namespace My
    ''' <summary>
    ''' The program's settings (App.exe.config may override them).
    ''' </summary>
    Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Public Shared ReadOnly Property [Default] As New MySettings

        ''' <summary>
        ''' The licence server's address: this machine.
        ''' </summary>
        <Global.System.Configuration.ApplicationScopedSetting(), Global.System.Configuration.DefaultSettingValue("http://localhost:8731/LicenseService")>
        Public ReadOnly Property LicenseServer As String
            Get
                Return CStr(Me("LicenseServer"))
            End Get
        End Property
    End Class

    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings As MySettings
            Get
                Return MySettings.Default
            End Get
        End Property
    End Module
End Namespace
