Namespace My

    ' The program's settings (My.Settings).
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared ReadOnly m_Default As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return m_Default
            End Get
        End Property

        ' The controller's address, where frmConnect sends its requests.
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("192.169.1.1")>
        Public ReadOnly Property ControllerIP() As String
            Get
                Return CType(Me("ControllerIP"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.WStationPro.My.MySettings
            Get
                Return Global.WStationPro.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
