' Wraps rptEmpPrsonl as an ICachedReport so the Crystal Reports runtime can create and cache it.
' The runtime calls CreateReport to build a new report and queries the key and properties below to
' decide caching. Each setter throws its value away, so callers cannot override these settings.
Imports System.ComponentModel

<Global.System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptEmpPrsonl
    Inherits Component
    Implements CrystalDecisions.ReportSource.ICachedReport

#Region " ICachedReport Methods "


    ''' <summary>
    ''' Request is ignored, which gives every request the same default key.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing

        'The key will automatically default to the rpt filename (I.E. "CrystalReport1.rpt")
        'Simply return null (default) or set key to a unique string to customize.

        Return key
    End Function


    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As New rptEmpPrsonl

        ' Sharing this component's Site places the report in the same designer container.
        rpt.Site = Me.Site

        Return rpt
    End Function

    <Browsable(False)> _
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)
            'do nothing
        End Set
    End Property

    <Browsable(False)> _
       Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            ' The getter always answers False, and the setter ignores assignment.
            Return False
        End Get
        Set(ByVal Value As Boolean)
            'do nothing
        End Set
    End Property

    <Browsable(False)> _
       Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' The library's default constant is used, since the setter drops assignments.
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As TimeSpan)
            'do nothing
        End Set
    End Property

#End Region
End Class
