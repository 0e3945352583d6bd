Namespace My

    ''' <summary>
    ''' تنظیمات برنامه اصلی: سرور، کاربر و رمز پایگاه داده (رشته اتصال از این سه ساخته می شود).
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' ApplicationSettingsBase.Synchronized wraps the one shared instance so that reads and
        ''' writes through Default are serialized across threads, and all settings access goes
        ''' through this object.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ''' <summary>
        '''نام سرور پایگاه داده (همین کامپیوتر)
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1,14330")> _
        Public Property Server() As String
            Get
                ' The indexer looks the value up by the exact property name, so the string key and
                ' the property name must match. Because the setting is user-scoped, a value saved
                ' for the user overrides the attribute default.
                Return CType(Me("Server"), String)
            End Get
            Set(ByVal value As String)
                ' Assigning only changes the value held in memory; it is written to the user's
                ' settings store only when Save is called on the instance.
                Me("Server") = value
            End Set
        End Property

        ''' <summary>
        '''نام کاربر پایگاه داده
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("sa")> _
        Public Property DBUser() As String
            Get
                Return CType(Me("DBUser"), String)
            End Get
            Set(ByVal value As String)
                Me("DBUser") = value
            End Set
        End Property

        ''' <summary>
        '''رمز کاربر پایگاه داده
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("sa")> _
        Public Property DBPassword() As String
            Get
                ' The connection-string builder reads Server, DBUser and DBPassword each time it
                ' is called, so a change here affects only connections created after the change.
                Return CType(Me("DBPassword"), String)
            End Get
            Set(ByVal value As String)
                Me("DBPassword") = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' HideModuleName lets callers write My.Settings rather than naming this module.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        ''' <summary>
        ''' The module returns the same synchronized Default instance on every call.
        ''' </summary>
        Friend ReadOnly Property Settings() As Global.الماس.My.MySettings
            Get
                Return Global.الماس.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
