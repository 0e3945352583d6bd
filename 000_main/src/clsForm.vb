''' <summary>
''' فرم پایه فرم های فرزند: دکمه های چاپ، بازخوانی و راهنمای نوار ابزار پنجره اصلی.
''' هر تغییر وضعیت دکمه ها نوار ابزار پنجره اصلی را به روز می کند.
''' </summary>
Public Class clsForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' By default only the print button is enabled and visible; the other toolbar buttons start
    ''' off.
    ''' </summary>
    Private mbtnPrintEnabled As Boolean = True
    Private mbtnPrintVisible As Boolean = True
    Private mbtnPrint2Enabled As Boolean = False
    Private mbtnPrint2Visible As Boolean = False
    Private mbtnPrint3Enabled As Boolean = False
    Private mbtnPrint3Visible As Boolean = False
    Private mbtnRefreshEnabled As Boolean = False
    Private mbtnHelpEnabled As Boolean = False

    Public Sub New()
        MyBase.New()
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
    End Sub

#Region " Print , Refresh , Help "
    ''' <summary>
    ''' This handler and the refresh handler below do nothing here; a derived form overrides them to
    ''' respond to those buttons.
    ''' </summary>
    Public Overridable Sub btnPrint_Click()
    End Sub
    Public Overridable Sub btnRefresh_Click()
    End Sub
    Public Overridable Sub btnHelp_Click()
        ' Opens the help file at HelpURL, with this form as the parent of the help window.
        Help.ShowHelp(Me, HelpURL)
    End Sub
#End Region

#Region " Properties "
    Public Property btnPrintEnabled() As Boolean
        Get
            Return mbtnPrintEnabled
        End Get
        Set(ByVal Value As Boolean)
            mbtnPrintEnabled = Value
            ' Each setter refreshes the toolbar, so setting several flags in a row triggers one
            ' refresh per flag.
            RefreshToolBar()
        End Set
    End Property
    Public Property btnPrintVisible() As Boolean
        Get
            Return mbtnPrintVisible
        End Get
        Set(ByVal Value As Boolean)
            mbtnPrintVisible = Value
            RefreshToolBar()
        End Set
    End Property
    Public Property btnPrint2Enabled() As Boolean
        Get
            Return mbtnPrint2Enabled
        End Get
        Set(ByVal Value As Boolean)
            mbtnPrint2Enabled = Value
            RefreshToolBar()
        End Set
    End Property
    Public Property btnPrint2Visible() As Boolean
        Get
            Return mbtnPrint2Visible
        End Get
        Set(ByVal Value As Boolean)
            mbtnPrint2Visible = Value
            RefreshToolBar()
        End Set
    End Property
    Public Property btnPrint3Enabled() As Boolean
        Get
            Return mbtnPrint3Enabled
        End Get
        Set(ByVal Value As Boolean)
            mbtnPrint3Enabled = Value
            RefreshToolBar()
        End Set
    End Property
    Public Property btnPrint3Visible() As Boolean
        Get
            Return mbtnPrint3Visible
        End Get
        Set(ByVal Value As Boolean)
            mbtnPrint3Visible = Value
            RefreshToolBar()
        End Set
    End Property
    Public Property btnRefreshEnabled() As Boolean
        Get
            Return mbtnRefreshEnabled
        End Get
        Set(ByVal Value As Boolean)
            mbtnRefreshEnabled = Value
            RefreshToolBar()
        End Set
    End Property
    Public Property btnHelpEnabled() As Boolean
        Get
            Return mbtnHelpEnabled
        End Get
        Set(ByVal Value As Boolean)
            mbtnHelpEnabled = Value
            RefreshToolBar()
        End Set
    End Property
#End Region

    Private Sub RefreshToolBar()
        ' Re-running the main form's MdiChildActivate handler with null arguments recomputes the
        ' toolbar. The check skips this while frmMain is not yet assigned, as in Main before
        ' sysMain is created.
        If frmMain IsNot Nothing Then frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
    End Sub

End Class
