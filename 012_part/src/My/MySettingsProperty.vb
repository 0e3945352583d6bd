Namespace My

    ''' <summary>
    ''' دسترسی My.Settings به تنظیمات این بخش
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.سیستمی.My.MySettings
            Get
                Return Global.سیستمی.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
