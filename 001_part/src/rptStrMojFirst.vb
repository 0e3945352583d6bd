''' <summary>
''' Typed wrapper over rptStrMojFirst.rpt with eight sections and twelve parameters (0 to 11).
''' Accessors are positional, so they hold only while the embedded layout keeps this order.
''' </summary>
Public Class rptStrMojFirst
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' The getter returns a literal instead of a backing field, so a caller that assigns
    ''' ResourceName still reads back "rptStrMojFirst.rpt" on the next access.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            ' The setter ignores its value, so the layout is fixed per class.
            Return "rptStrMojFirst.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' NewGenerator is fixed at True because the getter ignores any earlier assignment. The empty
    ''' setter raises no error, so writes to this property fail without notice.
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
    ''' FullResourceName and ResourceName are separate literals and neither is derived from the
    ''' other, so renaming the embedded file means editing both strings.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            ' Must match the manifest name of the embedded .rpt, namespace included. A mismatch
            ' leaves the report unable to load its layout.
            Return "انبار.rptStrMojFirst.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Browsable(False) hides each section accessor from the property grid.
    ''' DesignerSerializationVisibility.Hidden keeps the designer from writing its value into
    ''' generated code, since the value is read live from the loaded layout.
    ''' </summary>
    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Lookup is by position, not by section name, and nothing is cached, so each call
            ' reads ReportDefinition.Sections again. Renaming a section in the layout does no harm
            ' here, but reordering the sections changes what every accessor returns.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section1 and Section2 sit at their name number minus one: 1 gives index 0 and 2
            ' gives index 1.
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section7() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section7 is index 2 and Section6 is index 3; the numbers in the names do not give
            ' the order.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section6() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section7 takes index 2 and Section6 follows at 3, so these two descend while the
            ' names around them ascend.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section3, Section4 and Section5 land at indices 4, 5 and 6, each one their name
            ' number plus one, because Section7 and Section6 fill slots 2 and 3 ahead of them.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section8() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section8 goes back to the name-minus-one pattern at index 7, the last of the eight
            ' sections numbered 0 to 7.
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

    ''' <summary>
    ''' Parameter accessors return the IParameterField object itself, not a value, and callers read
    ''' or set values through it. The field's position in DataDefinition.ParameterFields, not its
    ''' name, decides which field comes back.
    ''' </summary>
    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_pvDate() As CrystalDecisions.Shared.IParameterField
        Get
            ' pvDate and SystemName are at 0 and 1 in all three layouts. Every parameter after
            ' index 1 shifts between them.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    ''' <summary>
    ''' Like every accessor here, SystemName resolves by position. If the layout gains a parameter
    ''' ahead of it, this getter returns that new parameter instead.
    ''' </summary>
    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_SystemName() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_pvPrice() As CrystalDecisions.Shared.IParameterField
        Get
            ' pvPrice takes index 2, directly after SystemName.
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_pvnameAnbar() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 3 holds pvnameAnbar here, where rptStrMoj has pvKala. Both reports also have
            ' pvAnbar at 6, so the two warehouse parameters must not be confused.
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_pvFrom() As CrystalDecisions.Shared.IParameterField
        Get
            ' pvFrom and pvTo sit at adjacent indices 4 and 5. If they were swapped in the layout,
            ' these two accessors would swap what they return without any error.
            Return Me.DataDefinition.ParameterFields(4)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_pvTo() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(5)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_pvAnbar() As CrystalDecisions.Shared.IParameterField
        Get
            ' pvAnbar at 6 is a separate field from pvnameAnbar at 3. Both return the same
            ' interface type, so a value meant for one but set on the other is not caught here.
            Return Me.DataDefinition.ParameterFields(6)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_pvZirnevis() As CrystalDecisions.Shared.IParameterField
        Get
            ' pvZirnevis and pvBalanevis take indices 7 and 8 in that order.
            Return Me.DataDefinition.ParameterFields(7)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_pvBalanevis() As CrystalDecisions.Shared.IParameterField
        Get
            ' pvBalanevis sits directly after pvZirnevis at 8, which leaves index 9 for K_RGHM.
            Return Me.DataDefinition.ParameterFields(8)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_K_RGHM() As CrystalDecisions.Shared.IParameterField
        Get
            ' K_RGHM at 9 is the first of the three trailing parameters, which take indices 9 to
            ' 11.
            Return Me.DataDefinition.ParameterFields(9)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_K_Float() As CrystalDecisions.Shared.IParameterField
        Get
            ' K_Float precedes Bold in this layout (10 then 11); in the other two layouts Bold
            ' comes first.
            Return Me.DataDefinition.ParameterFields(10)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Bold() As CrystalDecisions.Shared.IParameterField
        Get
            ' Bold at 11 is the highest index. With twelve parameters numbered 0 to 11, any larger
            ' index would point past the last parameter in this layout.
            Return Me.DataDefinition.ParameterFields(11)
        End Get
    End Property

End Class
