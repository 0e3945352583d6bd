Namespace My

    ''' <summary>
    ''' تنظیمات بخش میدان بار: فونت کنترل های فرم ها (xFont) که GeneralModule.SetFont می نویسد و
    ''' فرم ها به آن بسته اند.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ''' <summary>
        '''فونت متن‌های کنترل‌های فرم
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Tahoma, 9pt, style=Bold")> _
        Public Property xFont() As System.Drawing.Font
            Get
                Return CType(Me("xFont"), System.Drawing.Font)
            End Get
            Set(ByVal value As System.Drawing.Font)
                Me("xFont") = value
            End Set
        End Property
    End Class

End Namespace

Namespace My
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.TelveVik.My.MySettings
            Get
                Return Global.TelveVik.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
