Namespace My
    ' Application-scoped settings, read from the program's .exe.config (src/app.config).
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ' The installed version.
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1.0")> _
        Public ReadOnly Property version() As String
            Get
                Return CType(Me("version"), String)
            End Get
        End Property

        ' The address of the version file that updatecheck compares with version.
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8000/version.txt")> _
        Public ReadOnly Property url() As String
            Get
                Return CType(Me("url"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.myPassSave.NET.My.MySettings
            Get
                Return Global.myPassSave.NET.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
