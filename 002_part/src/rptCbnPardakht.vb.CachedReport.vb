Option Strict Off
Option Explicit On

''' <summary>
''' Cacheable report source for rptCbnPardakht. The toolbox icon is "report.bmp" from the assembly
''' containing ExportOptions.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedrptCbnPardakht
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport


    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Always True. Assignments are ignored, so caching stays on.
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
    ''' Held at False. Assigned values are dropped.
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
    ''' Each call returns a new document. The copied Site ties it to this component's container, or
    ''' leaves it unsited when this component is unsited.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rptDoc As rptCbnPardakht
        rptDoc = New rptCbnPardakht
        rptDoc.Site = Me.Site
        Return rptDoc
    End Function

    ''' <summary>
    ''' Nothing keeps the key the report source generates itself. The request is not used.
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
