Namespace My

    ''' <summary>
    ''' تنظیمات بخش حقوق و دستمزد: فونت کنترل های فرم ها (xFont، از بخش "2" رجیستری در GeneralModule)
    ''' و اندازه، فونت و ترازبندی عنوان بالای فرم ها (lblTitle).
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' Synchronized wraps the one instance so reads and writes from several threads are
        ''' serialized, and every access through Default shares this object and its cached values.
        ''' </summary>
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
                ' The indexer returns the value saved for the user or, if none is saved, the
                ' default string converted to a Font. CType throws if the stored value is of
                ' another type.
                Return CType(Me("xFont"), System.Drawing.Font)
            End Get
            Set(ByVal value As System.Drawing.Font)
                ' Setting changes only the in-memory value. It is kept for the user once Save is
                ' called on the settings object.
                Me("xFont") = value
            End Set
        End Property

        ''' <summary>
        '''اندازه عنوان بالای فرم
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("730, 34")> _
        Public Property tSize() As System.Drawing.Size
            Get
                ' The default "730, 34" is read as width 730 and height 34.
                Return CType(Me("tSize"), System.Drawing.Size)
            End Get
            Set(ByVal value As System.Drawing.Size)
                Me("tSize") = value
            End Set
        End Property

        ''' <summary>
        '''فونت عنوان بالای فرم
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("B Badr, 15.75pt, style=Bold")> _
        Public Property tFont() As System.Drawing.Font
            Get
                Return CType(Me("tFont"), System.Drawing.Font)
            End Get
            Set(ByVal value As System.Drawing.Font)
                Me("tFont") = value
            End Set
        End Property

        ''' <summary>
        '''ترازبندی عنوان بالای فرم
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("TopRight")> _
        Public Property tAlign() As System.Drawing.ContentAlignment
            Get
                ' The stored text "TopRight" is parsed as the ContentAlignment member of that
                ' name.
                Return CType(Me("tAlign"), System.Drawing.ContentAlignment)
            End Get
            Set(ByVal value As System.Drawing.ContentAlignment)
                Me("tAlign") = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' HideModuleName lets callers write My.Settings without naming MySettingsProperty.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        ''' <summary>
        ''' My.Settings and MySettings.Default therefore give the same shared object.
        ''' </summary>
        Friend ReadOnly Property Settings() As Global.حقوق_و_دستمزد.My.MySettings
            Get
                Return Global.حقوق_و_دستمزد.My.MySettings.Default
            End Get
        End Property
    End Module

End Namespace
