' Base form that keeps enabled and visible flags for print, refresh and help buttons. Each setter
' stores its flag and then calls frmMain.sysMain_MdiChildActivate with Nothing arguments, so every
' assignment is passed on at once. The click methods are overridable hooks: print and refresh do
' nothing here, while help opens HelpURL.
Imports الماس.clsGeneralModule

Partial Public Class clsForm
    Inherits Form


#Region "Buttons"
    ''' <summary>
    ''' Print starts enabled and visible, while the Print2 and Print3 flags start False, so derived
    ''' forms must set those to True themselves.
    ''' </summary>
    Private mbtnPrintEnabled As Boolean = True
    Public Property btnPrintEnabled() As Boolean
        Get
            Return (mbtnPrintEnabled)
        End Get
        Set(ByVal value As Boolean)
            mbtnPrintEnabled = value
            ' Called on every set, even when the value is unchanged, and with no sender or event
            ' data.
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property

    Private mbtnPrintVisible As Boolean = True
    Public Property btnPrintVisible() As Boolean
        Get
            Return (mbtnPrintVisible)
        End Get
        Set(ByVal value As Boolean)
            mbtnPrintVisible = value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property

    Private mbtnPrint2Enabled As Boolean = False
    Public Property btnPrint2Enabled() As Boolean
        Get
            Return (mbtnPrint2Enabled)
        End Get
        Set(ByVal value As Boolean)
            mbtnPrint2Enabled = value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property

    Private mbtnPrint2Visible As Boolean = False
    Public Property btnPrint2Visible() As Boolean
        Get
            Return (mbtnPrint2Visible)
        End Get
        Set(ByVal value As Boolean)
            mbtnPrint2Visible = value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property

    Private mbtnPrint3Enabled As Boolean = False
    Public Property btnPrint3Enabled() As Boolean
        Get
            Return (mbtnPrint3Enabled)
        End Get
        Set(ByVal value As Boolean)
            mbtnPrint3Enabled = value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property

    Private mbtnPrint3Visible As Boolean = False
    Public Property btnPrint3Visible() As Boolean
        Get
            Return (mbtnPrint3Visible)
        End Get
        Set(ByVal value As Boolean)
            mbtnPrint3Visible = value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property


    ''' <summary>
    ''' Refresh and help start False, unlike the first print flags.
    ''' </summary>
    Private mbtnRefreshEnabled As Boolean = False
    Public Property btnRefreshEnabled() As Boolean
        Get
            Return (mbtnRefreshEnabled)
        End Get
        Set(ByVal value As Boolean)
            mbtnRefreshEnabled = value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property

    Private mbtnHelpEnabled As Boolean = False
    Public Property btnHelpEnabled() As Boolean
        Get
            Return (mbtnHelpEnabled)
        End Get
        Set(ByVal value As Boolean)
            mbtnHelpEnabled = value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property


    ''' <summary>
    ''' Empty by default so derived forms can override only the actions they support.
    ''' </summary>
    Public Overridable Sub btnPrint_Click()

    End Sub

    Public Overridable Sub btnRefresh_Click()

    End Sub

    Public Overridable Sub btnHelp_Click()
        ' Opens help at this form's HelpURL, with the form as the parent control.
        Help.ShowHelp(Me, HelpURL)
    End Sub

#End Region


    ''' <summary>
    ''' Builds the designer controls before any derived constructor body runs.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub


End Class
