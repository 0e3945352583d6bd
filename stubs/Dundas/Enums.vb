' Stand-in for the Dundas Chart for Windows Forms (Dundas.Charting.WinControl): the enums the 005 chart forms name.
' Only the members callers use, with the values their designers pass through CType(n, ...); a None/NotSet member
' stands where the control needs an "unset" default.

Namespace Dundas.Charting.WinControl

    <Flags()> _
    Public Enum AreaAlignOrientation
        Vertical = 1
        Horizontal = 2
    End Enum

    Public Enum BorderSkinStyle
        None = 0
        Emboss = 1
    End Enum

    ''' <summary>
    ''' رنگ های پیش فرض سری ها. BrightPastel مقدار 12 است که طراح فرم با CType(12, ...) می دهد.
    ''' </summary>
    Public Enum ChartColorPalette
        None = 0
        BrightPastel = 12
    End Enum

    Public Enum ChartDashStyle
        NotSet = 0
        Dot = 4
        Solid = 5
    End Enum

    Public Enum ChartValueTypes
        Auto = 0
        [Double] = 1
    End Enum

    Public Enum DateTimeIntervalType
        Auto = 0
    End Enum

    Public Enum GradientType
        None = 0
        LeftRight = 1
        TopBottom = 2
    End Enum

    <Flags()> _
    Public Enum LabelsAutoFitStyle
        IncreaseFont = 1
        DecreaseFont = 2
        OffsetLabels = 4
        LabelsAngleStep30 = 8
        LabelsAngleStep45 = 16
        LabelsAngleStep90 = 32
        WordWrap = 64
    End Enum

    Public Enum LegendDocking
        Right = 1
        Bottom = 2
    End Enum

    Public Enum LegendStyle
        Row = 1
        Table = 2
    End Enum

    Public Enum LightStyle
        Realistic = 2
    End Enum

    Public Enum TextAntiAliasingQuality
        Normal = 0
    End Enum

    Public Enum TickMarkStyle
        None = 0
        OutsideArea = 1
    End Enum

    Public Enum ToolbarPlacement
        Bottom = 1
    End Enum

End Namespace
