' Holds per-form switches for the Print, Print2, Print3, Refresh and Help buttons, plus click
' handlers that derived forms can override. Each print-related setter stores its value and then
' calls frmMain.sysMain_MdiChildActivate with no sender or event data, so the main window's
' activation handler runs again against the new state. The Refresh and Help setters only store
' their value. The Print and Refresh clicks do nothing unless overridden, while Help opens
' HelpURL.
Imports الماس

Public Class clsForm

#Region " Print , Refresh , Help "
    ''' <summary>
    ''' Print starts enabled and visible, while Print2, Print3, Refresh and Help all start off, so a
    ''' form that sets nothing has only Print switched on.
    ''' </summary>
    Dim mbtnPrintEnabled As Boolean = True
    Public Property btnPrintEnabled() As Boolean
        Get
            Return mbtnPrintEnabled
        End Get
        Set(ByVal Value As Boolean)
            mbtnPrintEnabled = Value
            ' The field is written before the handler runs so that the handler reads the new
            ' value.
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property

    Dim mbtnPrintVisible As Boolean = True
    Public Property btnPrintVisible() As Boolean
        Get
            Return mbtnPrintVisible
        End Get
        Set(ByVal Value As Boolean)
            mbtnPrintVisible = Value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property

    Dim mbtnPrint2Enabled As Boolean = False
    Public Property btnPrint2Enabled() As Boolean
        Get
            Return mbtnPrint2Enabled
        End Get
        Set(ByVal Value As Boolean)
            mbtnPrint2Enabled = Value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property

    Dim mbtnPrint2Visible As Boolean = False
    Public Property btnPrint2Visible() As Boolean
        Get
            Return mbtnPrint2Visible
        End Get
        Set(ByVal Value As Boolean)
            mbtnPrint2Visible = Value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property

    Dim mbtnPrint3Enabled As Boolean = False
    Public Property btnPrint3Enabled() As Boolean
        Get
            Return mbtnPrint3Enabled
        End Get
        Set(ByVal Value As Boolean)
            mbtnPrint3Enabled = Value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property

    Dim mbtnPrint3Visible As Boolean = False
    Public Property btnPrint3Visible() As Boolean
        Get
            Return mbtnPrint3Visible
        End Get
        Set(ByVal Value As Boolean)
            mbtnPrint3Visible = Value
            frmMain.sysMain_MdiChildActivate(Nothing, Nothing)
        End Set
    End Property

    Dim mbtnRefreshEnabled As Boolean = False
    Public Property btnRefreshEnabled() As Boolean
        Get
            Return mbtnRefreshEnabled
        End Get
        Set(ByVal Value As Boolean)
            ' Unlike the print setters, this one does not call the main form's handler, so a
            ' change only takes effect the next time that handler runs for another reason.
            mbtnRefreshEnabled = Value
        End Set
    End Property

    Dim mbtnHelpEnabled As Boolean = False
    Public Property btnHelpEnabled() As Boolean
        Get
            Return mbtnHelpEnabled
        End Get
        Set(ByVal Value As Boolean)
            mbtnHelpEnabled = Value
        End Set
    End Property

    ''' <summary>
    ''' This is empty by default, so a form that does not override it does nothing when Print is
    ''' clicked.
    ''' </summary>
    Public Overridable Sub btnPrint_Click()

    End Sub

    Public Overridable Sub btnRefresh_Click()

    End Sub

    Public Overridable Sub btnHelp_Click()
        ' This form is passed as the help parent, and HelpURL is the location that opens.
        Help.ShowHelp(Me, HelpURL)
    End Sub

#End Region

End Class
