Option Strict Off
Option Explicit On

''' <summary>
''' Cacheable report source for rptCbnNghdCheckKoli. Its toolbox icon comes from "report.bmp" in the
''' assembly that holds ExportOptions.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedrptCbnNghdCheckKoli
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport


    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Always True. The assigned value is discarded, so caching cannot be switched off.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            'Do nothing, iscacheable is always true
        End Set
    End Property

    ''' <summary>
    ''' Stays False whatever is assigned.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
            'Do nothing, sharedbloginfo is always false
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As System.TimeSpan)
            'Do nothing, timeout use the default set of properties
        End Set
    End Property

    ''' <summary>
    ''' A new document on each call. Site is copied so the document shares this component's
    ''' container. It is Nothing when this component is not sited.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rptDoc As rptCbnNghdCheckKoli
        rptDoc = New rptCbnNghdCheckKoli
        rptDoc.Site = Me.Site
        Return rptDoc
    End Function

    ''' <summary>
    ''' Returning Nothing leaves the key the report source generates. The request argument is never
    ''' read.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String
        'The key is default to null, if you want to add additional
        'information to the generated cache key, write the code here and
        'return the new key.
        key = Nothing
        Return key
    End Function
End Class
