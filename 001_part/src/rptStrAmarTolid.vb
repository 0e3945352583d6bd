''' <summary>
''' Typed wrapper over the report layout rptStrAmarTolid.rpt.
''' </summary>
Public Class rptStrAmarTolid
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' The layout's file name; the setter is empty, so it can't be changed at run time.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "rptStrAmarTolid.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Constant True; any assigned value is dropped.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' The same .rpt file as ResourceName under the root namespace انبار; both strings change
    ''' together.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "انبار.rptStrAmarTolid.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
End Class
