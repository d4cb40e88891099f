Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=127.0.0.1,1433;Initial Catalog=VNA_Production_Slots;User ID=sales_tool")> _
        Public ReadOnly Property VNA_Production_SlotsConnectionString() As String
            Get
                Return CType(Me("VNA_Production_SlotsConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:5080")> _
        Public ReadOnly Property TranslatorEndpoint() As String
            Get
                Return CType(Me("TranslatorEndpoint"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("stand-in")> _
        Public ReadOnly Property TranslatorKey() As String
            Get
                Return CType(Me("TranslatorKey"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Sales_Tool_Language.My.MySettings
            Get
                Return Global.Sales_Tool_Language.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
