Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        ''' <summary>
        ''' The one shared instance is wrapped by ApplicationSettingsBase.Synchronized, so reads and
        ''' writes from several threads go through a single locked object.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)
        
        ''' <summary>
        ''' Every caller gets the same instance, so a value set anywhere is seen everywhere, and one
        ''' Save call stores all five user settings together.
        ''' </summary>
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
        
        ''' <summary>
        ''' User-scoped; until a value is saved, the default string is converted to a Size, width
        ''' first, so "730, 34" gives Width 730 and Height 34.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("730, 34")>  _
        Public Property tSize() As Global.System.Drawing.Size
            Get
                ' Size is a structure, so this returns a copy: changing Width on the result leaves
                ' the stored setting unchanged, and the whole Size must be assigned back through
                ' the setter.
                Return CType(Me("tSize"),Global.System.Drawing.Size)
            End Get
            Set
                Me("tSize") = value
            End Set
        End Property
        
        ''' <summary>
        ''' The default string is read as the enum member named TopRight; a stored name that matches
        ''' no member cannot be converted.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("TopRight")>  _
        Public Property tAlign() As Global.System.Drawing.ContentAlignment
            Get
                ' The indexer returns Object, and Option Strict On needs this explicit conversion
                ' to the enum.
                Return CType(Me("tAlign"),Global.System.Drawing.ContentAlignment)
            End Get
            Set
                Me("tAlign") = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same face and bold style as tFont2, but larger (15.75pt against 12pt), so the two can be
        ''' told apart only by size.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("B Badr, 15.75pt, style=Bold")>  _
        Public Property tFont() As Global.System.Drawing.Font
            Get
                Return CType(Me("tFont"),Global.System.Drawing.Font)
            End Get
            Set
                Me("tFont") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("B Badr, 12pt, style=Bold")>  _
        Public Property tFont2() As Global.System.Drawing.Font
            Get
                Return CType(Me("tFont2"),Global.System.Drawing.Font)
            End Get
            Set
                Me("tFont2") = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same name and default as the font setting in the other part, but held in this part's own
        ''' settings class.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Tahoma, 8.25pt")>  _
        Public Property xFont() As Global.System.Drawing.Font
            Get
                Return CType(Me("xFont"),Global.System.Drawing.Font)
            End Get
            Set
                Me("xFont") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        ''' <summary>
        ''' HideModuleName lets callers write My.Settings, which returns the same shared Default
        ''' instance.
        ''' </summary>
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.مدیریت.My.MySettings
            Get
                Return Global.مدیریت.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
