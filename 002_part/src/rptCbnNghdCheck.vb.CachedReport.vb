Option Strict Off
Option Explicit On

''' <summary>
''' Report source for rptCbnNghdCheck that a viewer can cache. The toolbox icon is the "report.bmp"
''' resource from the assembly holding ExportOptions.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedrptCbnNghdCheck
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport


    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Always True. The setter ignores the value, so this source cannot be made uncacheable.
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
    ''' Fixed at False. Assigned values are dropped.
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
    ''' Builds a new document on every call. Copying Site puts it in the same container as this
    ''' component, or leaves it unsited when this component has no site.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rptDoc As rptCbnNghdCheck
        rptDoc = New rptCbnNghdCheck
        rptDoc.Site = Me.Site
        Return rptDoc
    End Function

    ''' <summary>
    ''' Returning Nothing keeps the key the report source builds itself. Nothing from the request is
    ''' added to it.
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
