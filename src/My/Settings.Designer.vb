Namespace My

    ''' <summary>
    ''' The program's settings (Settings.settings); users change them in GarleRex.exe.config.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8732/efile/SUTEfileService")> _
        Public ReadOnly Property GarleRex_gov_ca_boe_testefile_SUTEfileService() As String
            Get
                Return CType(Me("GarleRex_gov_ca_boe_testefile_SUTEfileService"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.GarleRex.My.MySettings
            Get
                Return Global.GarleRex.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
