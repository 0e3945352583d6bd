Option Strict Off
Option Explicit On

''' <summary>
''' Typed wrapper over the embedded report layout rptArzHesabHa.rpt (گردش ارزی حسابها). Only the members the
''' part calls are here; data and parameters are set through the base class.
''' </summary>
Public Class rptArzHesabHa
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "rptArzHesabHa.rpt"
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
            Return "ارزی.rptArzHesabHa.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
End Class
