Namespace My

    ''' <summary>
    ''' The settings kept in App.config (12TorviRix.exe.config beside the program); where the file
    ''' holds none, the defaults below apply.
    ''' </summary>
    Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Public Shared ReadOnly Property [Default]() As MySettings = CType(Synchronized(New MySettings()), MySettings)

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("admin")>
        Public ReadOnly Property ManagerID() As String
            Get
                Return CType(Me("ManagerID"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("1233")>
        Public ReadOnly Property ManagerPW() As String
            Get
                Return CType(Me("ManagerPW"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As MySettings
            Get
                Return MySettings.Default
            End Get
        End Property
    End Module

End Namespace
