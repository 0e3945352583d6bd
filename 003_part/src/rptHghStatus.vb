''' <summary>
''' Typed wrapper over the rptHghStatus.rpt layout, the pay statement, deductions against earnings for each person. Parameters SystemName, Today, pvMCode, pvMNameKar and pvMAddress.
''' </summary>
Public Class rptHghStatus
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "rptHghStatus.rpt"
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
            Return "حقوق_و_دستمزد.rptHghStatus.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
End Class
