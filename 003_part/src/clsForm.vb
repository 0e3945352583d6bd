' Serves as a base for child forms, holding six flags that tell the main window which toolbar
' buttons to show or enable. Each setter stores its flag and then calls
' frmMain.sysMain_MdiChildActivate, so the toolbar reflects the change at once rather than on the
' next activation. Derived forms override the click methods to respond to those buttons.
Imports الماس.clsGeneralModule

Partial Public Class clsForm
    Inherits Form

    ''' <summary>
    ''' By default the print button is shown and enabled, while the second print, refresh and help
    ''' buttons are off.
    ''' </summary>
    Private mbtnPrintEnabled As Boolean = True
    Private mbtnPrintVisible As Boolean = True
    Private mbtnPrint2Enabled As Boolean = False
    Private mbtnPrint2Visible As Boolean = False
    Private mbtnRefreshEnabled As Boolean = False
    Private mbtnHelpEnabled As Boolean = False

    Public Property btnPrintEnabled() As Boolean
        Get
            Return mbtnPrintEnabled
        End Get
        Set(ByVal Value As Boolean)
            mbtnPrintEnabled = Value
            ' Sender and event arguments are passed as Nothing, so that handler must not rely on
            ' them.
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property

    Public Property btnPrintVisible() As Boolean
        Get
            Return mbtnPrintVisible
        End Get
        Set(ByVal Value As Boolean)
            mbtnPrintVisible = Value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property

    Public Property btnPrint2Enabled() As Boolean
        Get
            Return mbtnPrint2Enabled
        End Get
        Set(ByVal Value As Boolean)
            mbtnPrint2Enabled = Value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property

    Public Property btnPrint2Visible() As Boolean
        Get
            Return mbtnPrint2Visible
        End Get
        Set(ByVal Value As Boolean)
            mbtnPrint2Visible = Value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property

    Public Property btnRefreshEnabled() As Boolean
        Get
            Return mbtnRefreshEnabled
        End Get
        Set(ByVal Value As Boolean)
            mbtnRefreshEnabled = Value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property

    Public Property btnHelpEnabled() As Boolean
        Get
            Return mbtnHelpEnabled
        End Get
        Set(ByVal Value As Boolean)
            mbtnHelpEnabled = Value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property

    ''' <summary>
    ''' This is empty, so a form that does not override it ignores print clicks.
    ''' </summary>
    Public Overridable Sub btnPrint_Click()
    End Sub

    Public Overridable Sub btnRefresh_Click()
    End Sub

    Public Overridable Sub btnHelp_Click()
        ' Opens the help at HelpURL, with this form as the parent window.
        Help.ShowHelp(Me, HelpURL)
    End Sub

    Private Sub clsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
End Class
