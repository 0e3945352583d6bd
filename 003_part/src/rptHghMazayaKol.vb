''' <summary>
''' Typed wrapper over the rptHghMazayaKol.rpt layout, the summary list of wages and benefits. Parameters SystemName, Today, pvMCode, pvMNameKar and pvMAddress.
''' </summary>
Public Class rptHghMazayaKol
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "rptHghMazayaKol.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "حقوق_و_دستمزد.rptHghMazayaKol.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
End Class
