''' <summary>
''' Typed wrapper over the report layout rptSysPrintCheck.rpt.
''' </summary>
Public Class rptSysPrintCheck
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' The report engine looks up the embedded layout by this name. The setter discards writes, so
    ''' the name stays fixed.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "rptSysPrintCheck.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Fixed at True; assignments are ignored.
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
    ''' Namespace-qualified resource path of the embedded layout. It must match the embedded
    ''' resource's actual path.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "سیستمی.rptSysPrintCheck.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the property grid and from designer serialization, so this property is reached
    ''' only from code.
    ''' </summary>
    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 0 is the first section in the loaded layout's section order.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
End Class
