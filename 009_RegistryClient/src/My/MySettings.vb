' Holds the registry library's application-scoped service URL and exposes one shared settings
' instance through Default, which every caller reads.
Namespace My

    ''' <summary>
    ''' تنظیمات کتابخانه ثبت برنامه: نشانی سرویس ثبت (رجیستر). در این نسخه به همین کامپیوتر اشاره می کند.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' Synchronized wraps the instance so property access through it is synchronized across
        ''' threads.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:14331/RegistryService/Service.asmx")> _
        Public ReadOnly Property RGC_RegistryService_Service() As String
            Get
                ' Reads through the settings indexer. With nothing configured, the
                ' DefaultSettingValue attribute supplies the URL, whose host and port
                ' CheckInternetConnection parses.
                Return CType(Me("RGC_RegistryService_Service"), String)
            End Get
        End Property
    End Class

End Namespace
