' The program's own settings file (My.Settings), with plain defaults; the database connection points at this machine.
Namespace My

    Public NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared ReadOnly defaultInstance As MySettings = CType(Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default] As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("0")>
        Public Property xml_tema As String
            Get
                Return CStr(Me("xml_tema"))
            End Get
            Set(value As String)
                Me("xml_tema") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSetting(), Global.System.Configuration.SpecialSetting(Global.System.Configuration.SpecialSetting.ConnectionString), Global.System.Configuration.DefaultSettingValue("Data Source=localhost;Initial Catalog=ValneLixUY_FC;Integrated Security=True")>
        Public ReadOnly Property ValneLixUY_FCConnectionString As String
            Get
                Return CStr(Me("ValneLixUY_FCConnectionString"))
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings As MySettings
            Get
                Return MySettings.Default
            End Get
        End Property
    End Module
End Namespace
