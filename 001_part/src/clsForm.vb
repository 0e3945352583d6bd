Imports الماس

''' <summary>
''' Base form for child windows. Each toolbar flag setter calls frmMain.sysMain_MdiChildActivate
''' with Nothing for both sender and event args, so that handler must not depend on either.
''' </summary>
Public Class clsForm
    ''' <summary>
    ''' Defaults: only the print button starts enabled and visible. Print2, print3, refresh and help
    ''' start off until a derived form turns them on.
    ''' </summary>
    Private mbtnPrintEnabled As Boolean = True
    Private mbtnPrintVisible As Boolean = True
    Private mbtnPrint2Enabled As Boolean = False
    Private mbtnPrint2Visible As Boolean = False
    Private mbtnPrint3Enabled As Boolean = False
    Private mbtnPrint3Visible As Boolean = False
    ''' <summary>
    ''' Refresh and help have no visibility flag, only an enabled flag.
    ''' </summary>
    Private mbtnRefreshEnabled As Boolean = False
    Private mbtnHelpEnabled As Boolean = False

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Does nothing here. Derived forms override these to react when the matching toolbar button is
    ''' clicked.
    ''' </summary>
    Public Overridable Sub btnPrint_Click()
    End Sub
    Public Overridable Sub btnRefresh_Click()
    End Sub
    Public Overridable Sub btnHelp_Click()
        ' Help stays unreachable from the toolbar until btnHelpEnabled is set, because it defaults
        ' to False.
        Help.ShowHelp(Me, HelpURL)

    End Sub
#Region " Properties"
    ''' <summary>
    ''' Gets or sets a value that determines whether the print button on the toolbar of the form is enabled.
    ''' </summary>
    Public Property btnPrintEnabled() As Boolean
        Get
            Return mbtnPrintEnabled
        End Get
        Set(ByVal Value As Boolean)
            ' Store the field before calling the main form, so it reads the new value. Setting the
            ' current value again still triggers the call.
            mbtnPrintEnabled = Value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets a value that determines whether the print button on the toolbar is visible or invisible
    ''' </summary>
    Public Property btnPrintVisible() As Boolean
        Get
            Return mbtnPrintVisible
        End Get
        Set(ByVal Value As Boolean)
            mbtnPrintVisible = Value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets a value that determines whether the print2 button on the toolbar of the form is enabled or disabled.
    ''' </summary>
    Public Property btnPrint2Enabled() As Boolean
        Get
            Return mbtnPrint2Enabled
        End Get
        Set(ByVal Value As Boolean)
            mbtnPrint2Enabled = Value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets a value that determines whether the print2 button on the toolbar is visible or invisible
    ''' </summary>
    Public Property btnPrint2Visible() As Boolean
        Get
            Return mbtnPrint2Visible
        End Get
        Set(ByVal Value As Boolean)
            mbtnPrint2Visible = Value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets a value that determines whether the print3 button on the toolbar of the form is enabled or disabled.
    ''' </summary>
    Public Property btnPrint3Enabled() As Boolean
        Get
            Return mbtnPrint3Enabled
        End Get
        Set(ByVal Value As Boolean)
            mbtnPrint3Enabled = Value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets a value that determines whether the print3 button on the toolbar is visible or invisible
    ''' </summary>
    Public Property btnPrint3Visible() As Boolean
        Get
            Return mbtnPrint3Visible
        End Get
        Set(ByVal Value As Boolean)
            mbtnPrint3Visible = Value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets a value that determines whether the refresh button on the toolbar of the form is enabled or disabled.
    ''' </summary>
    Public Property btnRefreshEnabled() As Boolean
        Get
            Return mbtnRefreshEnabled
        End Get
        Set(ByVal Value As Boolean)
            mbtnRefreshEnabled = Value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets a value that determines whether the help button on the toolbar of the form is enabled or disabled.
    ''' </summary>
    Public Property btnHelpEnabled() As Boolean
        Get
            Return mbtnHelpEnabled
        End Get
        Set(ByVal Value As Boolean)
            mbtnHelpEnabled = Value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property
#End Region
    Private Sub clsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
