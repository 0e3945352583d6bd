''' <summary>
''' Typed wrapper over the rptEmpHokm.rpt layout, the decree print: the decree header (Hokm1 with the person) and its lines (Hokm2 with the payroll field). Parameters SystemName and K_Float.
''' </summary>
Public Class rptEmpHokm
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "rptEmpHokm.rpt"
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
            Return "حقوق_و_دستمزد.rptEmpHokm.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
End Class
