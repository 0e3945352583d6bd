Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper over the embedded rptStrKardeksBiGhymtKol.rpt layout. No cached factory is defined
''' for it, so callers create it directly.
''' </summary>
Public Class rptStrKardeksBiGhymtKol
    Inherits ReportClass
 


    ''' <summary>
    ''' ResourceName returns only the bare file name, while FullResourceName below returns the
    ''' namespace-qualified manifest name; both are fixed literals, so reading either back always
    ''' gives the same string no matter what a caller assigned.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            ' The setter ignores assignments.
            Return "rptStrKardeksBiGhymtKol.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property


    ''' <summary>
    ''' NewGenerator reads True on every call and drops any assignment, so the flag belongs to this
    ''' wrapper class and cannot be changed per instance.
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
    ''' The setter does nothing here as well, so code cannot point this wrapper at a different
    ''' layout by assigning a new manifest name.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            ' This must match the embedded resource's manifest name, including the namespace
            ' prefix. Renaming the file or the namespace breaks loading.
            Return "انبار.rptStrKardeksBiGhymtKol.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' The Hidden serialization setting and Browsable(False) keep the designer from writing this
    ''' property into form code or showing it in the property grid; every section and parameter
    ''' accessor in the class carries the same pair.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <Browsable(False)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Each section accessor indexes ReportDefinition.Sections directly and keeps no cached
            ' value, so the band comes from the loaded layout on every read, and an .rpt with
            ' fewer bands makes the higher accessors fail when read.
            Return ReportDefinition.Sections(0)
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <Browsable(False)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Up to here the name tracks the position: Section1 is index 0 and Section2 is index
            ' 1.
            Return ReportDefinition.Sections(1)
        End Get
    End Property
    ''' <summary>
    ''' The third section is named Section7 and the fourth Section6. The properties return by
    ''' position, so reordering bands in the .rpt changes what each name returns.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <Browsable(False)> _
    Public ReadOnly Property Section7() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(2)
        End Get
    End Property


    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <Browsable(False)> _
    Public ReadOnly Property Section6() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(3)
        End Get
    End Property


    ''' <summary>
    ''' From this accessor on the name no longer predicts the index: Section3 is index 4, Section4
    ''' index 5 and Section5 index 6.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <Browsable(False)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(4)
        End Get
    End Property


    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <Browsable(False)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(5)
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <Browsable(False)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(6)
        End Get
    End Property


    ''' <summary>
    ''' Section8 returns index 7, the last band any accessor here reaches; later bands in the .rpt
    ''' have no typed property.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <Browsable(False)> _
    Public ReadOnly Property Section8() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(7)
        End Get
    End Property


    ''' <summary>
    ''' Parameters are fetched by index in the .rpt's declaration order: end date first, start date
    ''' at index 2.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <Browsable(False)> _
    Public ReadOnly Property Parameter_pvDateTo() As CrystalDecisions.Shared.IParameterField
        Get
            ' Each parameter accessor returns the IParameterField at a fixed position, so adding,
            ' removing or reordering parameters in the .rpt quietly changes which field each name
            ' returns, just as with the sections.
            Return DataDefinition.ParameterFields(0)
        End Get
    End Property
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <Browsable(False)> _
    Public ReadOnly Property Parameter_SystemName() As CrystalDecisions.Shared.IParameterField
        Get
            ' SystemName sits between the two dates at index 1, so code that fills the date range
            ' cannot treat the two dates as adjacent indexes.
            Return DataDefinition.ParameterFields(1)
        End Get
    End Property
    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_pvDateFrom() As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(2)
        End Get
    End Property
    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_pvNameKala() As CrystalDecisions.Shared.IParameterField
        Get
            ' The item-name, centre and store parameters follow in order at indexes 3, 4 and 5.
            Return DataDefinition.ParameterFields(3)
        End Get
    End Property
    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_pvMarkaz() As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(4)
        End Get
    End Property
    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_pvAnbar() As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(5)
        End Get
    End Property
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <Browsable(False)> _
    Public ReadOnly Property Parameter_pvZirnevis() As CrystalDecisions.Shared.IParameterField
        Get
            ' pvZirnevis at index 6 and pvBalanevis at index 7 come after the filter parameters.
            Return DataDefinition.ParameterFields(6)
        End Get
    End Property
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <Browsable(False)> _
    Public ReadOnly Property Parameter_pvBalanevis() As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(7)
        End Get
    End Property
    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_K_RGHM() As CrystalDecisions.Shared.IParameterField
        Get
            ' K_RGHM is index 8.
            Return DataDefinition.ParameterFields(8)
        End Get
    End Property
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <Browsable(False)> _
    Public ReadOnly Property Parameter_Bold() As CrystalDecisions.Shared.IParameterField
        Get
            ' Bold is index 9, immediately before the final parameter.
            Return DataDefinition.ParameterFields(9)
        End Get
    End Property
    ''' <summary>
    ''' This is the last parameter, index 10. As in the other no-price report, there is no K_Float.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    <Browsable(False)> _
    Public ReadOnly Property Parameter_pvAvg() As CrystalDecisions.Shared.IParameterField
        Get
            ' With this accessor, indexes 0 through 10 each have exactly one typed property,
            ' eleven in all; a parameter appended to the .rpt would sit at index 11 and have no
            ' property until one is added.
            Return DataDefinition.ParameterFields(10)
        End Get
    End Property
    
End Class
