' Stand-in for the Dundas Chart for Windows Forms (Dundas.Charting.WinControl): the chart's parts (areas, axes,
' grids, series and their points, legends, titles) with the members the 005 forms set. They only keep their
' values; Chart.OnPaint draws from them.
Imports System.Collections.ObjectModel

Namespace Dundas.Charting.WinControl

#Region " Position and frame "

    ''' <summary>
    ''' جای یک جزء نمودار به درصد از اندازه کنترل. با Auto جای آن را خود نمودار می چیند.
    ''' </summary>
    Public Class ElementPosition
        Public Auto As Boolean = True
        Public X As Single
        Public Y As Single
        Public Width As Single
        Public Height As Single

        ''' <summary>
        ''' مستطیل این جزء در مستطیل Bounds، وقتی Auto نیست.
        ''' </summary>
        Friend Function ToRectangle(ByVal Bounds As Rectangle) As RectangleF
            Return New RectangleF(Bounds.X + Bounds.Width * X / 100.0!, Bounds.Y + Bounds.Height * Y / 100.0!, _
                                  Bounds.Width * Width / 100.0!, Bounds.Height * Height / 100.0!)
        End Function
    End Class

    Public Class BorderSkin
        Public PageColor As Color = Color.White
        Public SkinStyle As BorderSkinStyle = BorderSkinStyle.None
        Public FrameBackColor As Color = Color.Gray
        Public FrameBackGradientEndColor As Color = Color.Empty
    End Class

    Public Class Toolbar
        Private ReadOnly mBorderSkin As New BorderSkin
        Public BorderColor As Color = Color.Empty
        Public BorderWidth As Integer = 1
        Public Enabled As Boolean
        Public Placement As ToolbarPlacement

        Public ReadOnly Property BorderSkin() As BorderSkin
            Get
                Return mBorderSkin
            End Get
        End Property
    End Class

    Public Class ChartUI
        Private ReadOnly mToolbar As New Toolbar

        Public ReadOnly Property Toolbar() As Toolbar
            Get
                Return mToolbar
            End Get
        End Property
    End Class

#End Region

#Region " Axes "

    Public Class LabelStyle
        Public Interval As Double
        Public IntervalOffset As Double
        Public IntervalOffsetType As DateTimeIntervalType
        Public IntervalType As DateTimeIntervalType
        Public Font As New Font("Tahoma", 8.25!)
        Public Format As String = ""
    End Class

    Public Class Grid
        Public Interval As Double
        Public IntervalOffset As Double
        Public IntervalOffsetType As DateTimeIntervalType
        Public IntervalType As DateTimeIntervalType
        Public LineColor As Color = Color.Black
        Public Enabled As Boolean = True
    End Class

    Public Class TickMark
        Inherits Grid
        Public Style As TickMarkStyle = TickMarkStyle.OutsideArea
    End Class

    Public Class AxisScaleView
        ''' <summary>
        ''' چند نقطه در یک نما دیده شود؛ بقیه با نوار لغزان محور دیده می شوند. NaN یعنی همه.
        ''' </summary>
        Public Size As Double = Double.NaN
    End Class

    Public Class AxisScrollBar
        Public LineColor As Color = Color.Black
    End Class

    Public Class AxisLabels
        Private ReadOnly mLabelStyle As New LabelStyle

        Public ReadOnly Property LabelStyle() As LabelStyle
            Get
                Return mLabelStyle
            End Get
        End Property
    End Class

    Public Class Axis
        Inherits AxisLabels

        Private ReadOnly mMajorGrid As New Grid
        Private ReadOnly mMinorGrid As New Grid With {.Enabled = False}
        Private ReadOnly mMajorTickMark As New TickMark
        Private ReadOnly mScrollBar As New AxisScrollBar
        Private ReadOnly mView As New AxisScaleView
        Public LabelsAutoFit As Boolean = True
        Public LabelsAutoFitStyle As LabelsAutoFitStyle
        Public Interval As Double
        Public LineColor As Color = Color.Black
        Public TitleFont As New Font("Tahoma", 8.25!)

        Public ReadOnly Property MajorGrid() As Grid
            Get
                Return mMajorGrid
            End Get
        End Property

        Public ReadOnly Property MinorGrid() As Grid
            Get
                Return mMinorGrid
            End Get
        End Property

        Public ReadOnly Property MajorTickMark() As TickMark
            Get
                Return mMajorTickMark
            End Get
        End Property

        Public ReadOnly Property ScrollBar() As AxisScrollBar
            Get
                Return mScrollBar
            End Get
        End Property

        Public ReadOnly Property View() As AxisScaleView
            Get
                Return mView
            End Get
        End Property
    End Class

#End Region

#Region " Areas, legends, titles "

    Public Class ChartArea3DStyle
        Public Light As LightStyle
        Public WallWidth As Integer
        Public XAngle As Integer
        Public YAngle As Integer
        Public Perspective As Integer
        Public RightAngleAxes As Boolean = True
    End Class

    Public Class ChartArea3D
        Private ReadOnly mArea3DStyle As New ChartArea3DStyle

        Public ReadOnly Property Area3DStyle() As ChartArea3DStyle
            Get
                Return mArea3DStyle
            End Get
        End Property
    End Class

    Public Class ChartArea
        Inherits ChartArea3D

        Private ReadOnly mAxisX As New Axis
        Private ReadOnly mAxisY As New Axis
        Private ReadOnly mAxisX2 As New Axis
        Private ReadOnly mAxisY2 As New Axis
        Private ReadOnly mPosition As New ElementPosition
        Public Name As String = ""
        Public BackColor As Color = Color.Empty
        Public BackGradientEndColor As Color = Color.Empty
        Public BorderColor As Color = Color.Black
        Public BorderStyle As ChartDashStyle = ChartDashStyle.NotSet
        Public AlignOrientation As AreaAlignOrientation = AreaAlignOrientation.Vertical
        Public ShadowColor As Color = Color.FromArgb(128, 0, 0, 0)
        Public ShadowOffset As Integer

        Public ReadOnly Property AxisX() As Axis
            Get
                Return mAxisX
            End Get
        End Property

        Public ReadOnly Property AxisY() As Axis
            Get
                Return mAxisY
            End Get
        End Property

        Public ReadOnly Property AxisX2() As Axis
            Get
                Return mAxisX2
            End Get
        End Property

        Public ReadOnly Property AxisY2() As Axis
            Get
                Return mAxisY2
            End Get
        End Property

        Public ReadOnly Property Position() As ElementPosition
            Get
                Return mPosition
            End Get
        End Property
    End Class

    Public Class Legend
        Public Name As String = ""
        Public AutoFitText As Boolean = True
        Public Font As New Font("Tahoma", 8.25!)
        Public BackColor As Color = Color.Empty
        Public BorderColor As Color = Color.Empty
        Public BorderStyle As ChartDashStyle = ChartDashStyle.Solid
        Public Docking As LegendDocking = LegendDocking.Right
        Public LegendStyle As LegendStyle = LegendStyle.Table
        Public ShadowOffset As Integer
    End Class

    Public Class Title
        Private ReadOnly mPosition As New ElementPosition
        Public Name As String = ""
        Public Text As String = ""
        Public Alignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public Color As Color = Color.Black
        Public Font As New Font("Tahoma", 8.25!)
        Public ShadowColor As Color = Color.Empty
        Public ShadowOffset As Integer
        Public DockToChartArea As String = ""

        Public ReadOnly Property Position() As ElementPosition
            Get
                Return mPosition
            End Get
        End Property
    End Class

#End Region

#Region " Series and points "

    ''' <summary>
    ''' یک نقطه سری: برچسب محور X و مقدارهای Y. نقطه Empty از یک مقدار DBNull آمده و رسم نمی شود.
    ''' </summary>
    Public Class DataPoint
        Public AxisLabel As String = ""
        Public YValues As Double() = New Double() {0}
        Public Empty As Boolean
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
    End Class

    Public Class Series
        Private ReadOnly mPoints As New DataPointCollection
        Public Name As String = ""
        Public LegendText As String = ""
        Public Color As Color = Color.Empty
        Public BorderColor As Color = Color.Empty
        Public BackGradientEndColor As Color = Color.Empty
        Public BackGradientType As GradientType = GradientType.None
        Public Font As New Font("Tahoma", 8.25!)
        Public LabelFormat As String = ""
        Public ShadowOffset As Integer
        Private mValueMemberX As String = ""
        Private mValueMembersY As String = ""
        Public XValueType As ChartValueTypes
        Public YValueType As ChartValueTypes
        ''' <summary>
        ''' نموداری که این سری در آن است؛ تغییر ستون ها آن را به خواندن دوباره منبع داده وا می دارد.
        ''' </summary>
        Friend Chart As Chart

        ''' <summary>
        ''' ستون داده ای که برچسب محور X از آن خوانده می شود.
        ''' </summary>
        Public Property ValueMemberX() As String
            Get
                Return mValueMemberX
            End Get
            Set(ByVal value As String)
                mValueMemberX = value
                If Chart IsNot Nothing Then Chart.NeedBind()
            End Set
        End Property

        ''' <summary>
        ''' ستون (یا ستون های جدا شده با ویرگول) مقدارهای Y.
        ''' </summary>
        Public Property ValueMembersY() As String
            Get
                Return mValueMembersY
            End Get
            Set(ByVal value As String)
                mValueMembersY = value
                If Chart IsNot Nothing Then Chart.NeedBind()
            End Set
        End Property

        ''' <summary>
        ''' نقطه هایی که Chart.DataBind از منبع داده ساخته است؛ اگر منبع داده یا ستون ها پس از آخرین
        ''' DataBind عوض شده اند، نمودار پیش از دادن آنها دوباره می خواند (مانند نمودار اصلی).
        ''' </summary>
        Public ReadOnly Property Points() As DataPointCollection
            Get
                If Chart IsNot Nothing Then Chart.BindIfNeeded()
                Return mPoints
            End Get
        End Property

        Friend ReadOnly Property BoundPoints() As DataPointCollection
            Get
                Return mPoints
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Unlike the SeriesCollection of Dundas Chart, this one has only the integer indexer it
    ''' inherits from Collection(Of T), so a series cannot be looked up by its name here.
    ''' </summary>
    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Friend Owner As Chart

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Series)
            MyBase.InsertItem(index, item)
            item.Chart = Owner
            If Owner IsNot Nothing Then Owner.NeedBind()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As Series)
            MyBase.SetItem(index, item)
            item.Chart = Owner
            If Owner IsNot Nothing Then Owner.NeedBind()
        End Sub
    End Class

    Public Class ChartAreaCollection
        Inherits Collection(Of ChartArea)
    End Class

    Public Class LegendCollection
        Inherits Collection(Of Legend)
    End Class

    Public Class TitleCollection
        Inherits Collection(Of Title)
    End Class

#End Region

End Namespace
