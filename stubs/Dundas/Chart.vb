' Stand-in for the Dundas Chart for Windows Forms (Dundas.Charting.WinControl.Chart): the real control is a
' renderer that can't be had here. This is a plain control with the members the 005 forms call: DataBind reads
' the series' X and Y members from DataSource into their points (again before drawing or reading the points
' when DataSource or a series' members changed since, as the real chart does), and OnPaint draws them simply as bars with
' their values, the axis labels, titles and legend. 3D, skins, shadows and the toolbar are kept, not drawn.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace Dundas.Charting.WinControl

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly mSeries As New SeriesCollection
        Private ReadOnly mChartAreas As New ChartAreaCollection
        Private ReadOnly mLegends As New LegendCollection
        Private ReadOnly mTitles As New TitleCollection
        Private ReadOnly mUI As New ChartUI
        Private ReadOnly mBorderSkin As New BorderSkin
        Private mDataSource As Object
        Private mBound As Boolean = True
        Private WithEvents ScrollX As New HScrollBar

        Public Palette As ChartColorPalette = ChartColorPalette.BrightPastel
        Public BackGradientEndColor As Color = Color.Empty
        Public BackGradientType As GradientType = GradientType.None
        Public BorderLineColor As Color = Color.Empty
        Public BorderLineStyle As ChartDashStyle = ChartDashStyle.NotSet
        Public BorderLineWidth As Integer = 1
        Public SoftShadows As Boolean = True
        Public TextAntiAliasingQuality As TextAntiAliasingQuality

        ''' <summary>
        ''' رنگ سری هایی که رنگ ندارند، به ترتیب سری (رنگ های BrightPastel).
        ''' </summary>
        Private Shared ReadOnly PaletteColors As Color() = { _
            Color.FromArgb(65, 140, 240), Color.FromArgb(252, 180, 65), Color.FromArgb(224, 64, 10), _
            Color.FromArgb(5, 100, 146), Color.FromArgb(191, 191, 191), Color.FromArgb(26, 59, 105), _
            Color.FromArgb(255, 227, 130), Color.FromArgb(18, 156, 221), Color.FromArgb(202, 107, 75), _
            Color.FromArgb(0, 92, 219), Color.FromArgb(243, 210, 136), Color.FromArgb(80, 99, 129), _
            Color.FromArgb(241, 185, 168), Color.FromArgb(224, 131, 10), Color.FromArgb(120, 147, 190)}

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            BackColor = Color.White
            mSeries.Owner = Me
            ScrollX.Dock = DockStyle.Bottom
            ScrollX.Visible = False
            Controls.Add(ScrollX)
        End Sub

#Region " Members the forms call "

        Public ReadOnly Property Series() As SeriesCollection
            Get
                Return mSeries
            End Get
        End Property

        Public ReadOnly Property ChartAreas() As ChartAreaCollection
            Get
                Return mChartAreas
            End Get
        End Property

        Public ReadOnly Property Legends() As LegendCollection
            Get
                Return mLegends
            End Get
        End Property

        Public ReadOnly Property Titles() As TitleCollection
            Get
                Return mTitles
            End Get
        End Property

        Public ReadOnly Property UI() As ChartUI
            Get
                Return mUI
            End Get
        End Property

        Public ReadOnly Property BorderSkin() As BorderSkin
            Get
                Return mBorderSkin
            End Get
        End Property

        ''' <summary>
        ''' جدول، DataView یا هر فهرستی که DataBind سری ها را از آن پر می کند.
        ''' </summary>
        Public Property DataSource() As Object
            Get
                Return mDataSource
            End Get
            Set(ByVal value As Object)
                mDataSource = value
                NeedBind()
            End Set
        End Property

        ''' <summary>
        ''' نقطه های هر سری را از نو می سازد: برای هر ردیف منبع داده (ردیف های دیده شده DataView)
        ''' یک نقطه با برچسب ValueMemberX و مقدارهای ValueMembersY. مقدار DBNull نقطه خالی است.
        ''' </summary>
        Public Sub DataBind()
            mBound = True
            Dim Rows As IEnumerable = Nothing
            If TypeOf mDataSource Is IListSource Then
                Rows = CType(mDataSource, IListSource).GetList()
            ElseIf TypeOf mDataSource Is IEnumerable Then
                Rows = CType(mDataSource, IEnumerable)
            End If
            For Each s As Series In mSeries
                s.BoundPoints.Clear()
                If Rows Is Nothing OrElse s.ValueMembersY = "" Then Continue For
                Dim Members As String() = s.ValueMembersY.Split(","c)
                For Each Row As Object In Rows
                    Dim p As New DataPoint
                    If s.ValueMemberX <> "" Then
                        Dim x As Object = MemberValue(Row, s.ValueMemberX)
                        p.AxisLabel = IIf(x Is Nothing OrElse x Is DBNull.Value, "", Convert.ToString(x))
                    End If
                    ReDim p.YValues(Members.Length - 1)
                    For i As Integer = 0 To Members.Length - 1
                        Dim y As Object = MemberValue(Row, Members(i).Trim)
                        If y Is Nothing OrElse y Is DBNull.Value Then
                            p.Empty = True
                        Else
                            p.YValues(i) = Convert.ToDouble(y)
                        End If
                    Next
                    s.BoundPoints.Add(p)
                Next
            Next
            Invalidate()
        End Sub

        ''' <summary>
        ''' منبع داده یا ستون های یک سری عوض شده است: نمودار اصلی پیش از رسم (یا خواندن نقطه ها)
        ''' دوباره از DataSource می خواند، هرچند DataBind پیش از تعیین ستون ها خوانده شده باشد.
        ''' </summary>
        Friend Sub NeedBind()
            mBound = False
            Invalidate()
        End Sub

        Friend Sub BindIfNeeded()
            If Not mBound AndAlso mDataSource IsNot Nothing Then DataBind()
        End Sub

        Private Shared Function MemberValue(ByVal Row As Object, ByVal Member As String) As Object
            Dim Prop As PropertyDescriptor = TypeDescriptor.GetProperties(Row).Find(Member, True)
            If Prop Is Nothing Then Throw New ArgumentException("Column '" & Member & "' is not in the data source.")
            Return Prop.GetValue(Row)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

#End Region

#Region " Drawing "

        Private Sub ScrollX_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ScrollX.ValueChanged
            Invalidate()
        End Sub

        ''' <summary>
        ''' Series without their own color take the fixed table above by position, whatever the
        ''' public Palette field is set to; the real chart takes these colors from the palette that
        ''' is set.
        ''' </summary>
        Private Function SeriesColor(ByVal Index As Integer) As Color
            If Not mSeries(Index).Color.IsEmpty Then Return mSeries(Index).Color
            Return PaletteColors(Index Mod PaletteColors.Length)
        End Function

        ''' <summary>
        ''' Only Dot keeps its pattern, and every other style, dashed ones included, is drawn solid;
        ''' the real chart draws each dash style as its name says.
        ''' </summary>
        Private Shared Function DashOf(ByVal Style As ChartDashStyle) As DashStyle
            Return IIf(Style = ChartDashStyle.Dot, DashStyle.Dot, DashStyle.Solid)
        End Function

        Private Shared Function FormatOf(ByVal Alignment As ContentAlignment) As StringFormat
            Dim f As New StringFormat
            Select Case Alignment
                Case ContentAlignment.TopLeft, ContentAlignment.MiddleLeft, ContentAlignment.BottomLeft
                    f.Alignment = StringAlignment.Near
                Case ContentAlignment.TopRight, ContentAlignment.MiddleRight, ContentAlignment.BottomRight
                    f.Alignment = StringAlignment.Far
                Case Else
                    f.Alignment = StringAlignment.Center
            End Select
            Select Case Alignment
                Case ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight
                    f.LineAlignment = StringAlignment.Near
                Case ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight
                    f.LineAlignment = StringAlignment.Far
                Case Else
                    f.LineAlignment = StringAlignment.Center
            End Select
            Return f
        End Function

        Private Shared Function FormatValue(ByVal Value As Double, ByVal Format As String) As String
            If Format = "" Then Return Value.ToString("G")
            Dim s As String = Value.ToString(Format)
            ' "###,###" برای صفر متن خالی می دهد.
            Return IIf(s = "", "0", s)
        End Function

        ''' <summary>
        ''' فاصله خط های شبکه محور Y: Interval محور اگر بیش از 20 خط نسازد، وگرنه یک عدد گرد
        ''' (1، 2 یا 5 ضرب در توانی از 10) برای حدود پنج خط.
        ''' </summary>
        Private Shared Function StepOf(ByVal Range As Double, ByVal Interval As Double) As Double
            ' An Interval that would give more than 20 grid lines is replaced here by a rounded
            ' step; the real chart keeps an interval that has been set.
            If Interval > 0 AndAlso Range / Interval <= 20 Then Return Interval
            Dim Rough As Double = Range / 5
            Dim Power As Double = Math.Pow(10, Math.Floor(Math.Log10(Rough)))
            For Each m As Double In New Double() {1, 2, 5, 10}
                If m * Power >= Rough Then Return m * Power
            Next
            Return 10 * Power
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            BindIfNeeded()
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim Bounds As Rectangle = ClientRectangle
            If ScrollX.Visible Then Bounds.Height -= ScrollX.Height
            If Bounds.Width < 10 OrElse Bounds.Height < 10 Then Return

            ' Background and border
            If BackGradientType <> GradientType.None AndAlso Not BackGradientEndColor.IsEmpty Then
                ' Every gradient type but LeftRight is drawn top to bottom here, where the real
                ' chart draws its other gradient types (center, diagonal and so on) as their names
                ' say.
                Using b As New LinearGradientBrush(Bounds, BackColor, BackGradientEndColor, If(BackGradientType = GradientType.LeftRight, 0.0!, 90.0!))
                    g.FillRectangle(b, Bounds)
                End Using
            Else
                Using b As New SolidBrush(BackColor)
                    g.FillRectangle(b, Bounds)
                End Using
            End If
            If BorderLineStyle <> ChartDashStyle.NotSet AndAlso BorderLineWidth > 0 AndAlso Not BorderLineColor.IsEmpty Then
                Using p As New Pen(BorderLineColor, BorderLineWidth)
                    p.DashStyle = DashOf(BorderLineStyle)
                    g.DrawRectangle(p, Bounds.X + BorderLineWidth \ 2, Bounds.Y + BorderLineWidth \ 2, Bounds.Width - BorderLineWidth, Bounds.Height - BorderLineWidth)
                End Using
            End If

            Dim Free As RectangleF = New RectangleF(Bounds.X + 5, Bounds.Y + 5, Bounds.Width - 10, Bounds.Height - 10)

            ' Titles: at their position, or stacked at the top
            For Each t As Title In mTitles
                If t.Text = "" Then Continue For
                Dim Size As SizeF = g.MeasureString(t.Text, t.Font)
                Dim r As RectangleF
                If t.Position.Auto Then
                    r = New RectangleF(Free.X, Free.Y, Free.Width, Size.Height + 4)
                    Free = New RectangleF(Free.X, Free.Y + r.Height, Free.Width, Free.Height - r.Height)
                Else
                    r = t.Position.ToRectangle(Bounds)
                    If r.Height < Size.Height Then r.Height = Size.Height
                End If
                Using b As New SolidBrush(t.Color), f As StringFormat = FormatOf(t.Alignment)
                    g.DrawString(t.Text, t.Font, b, r, f)
                End Using
            Next

            ' Legend: a row at the bottom or a column at the right
            For Each l As Legend In mLegends
                ' Only the first legend is drawn, because of the Exit For at the end of this loop,
                ' and any docking but Bottom puts it at the right; the real chart draws every
                ' legend at its own docking, top and left included.
                If mSeries.Count = 0 Then Exit For
                Dim Texts As New List(Of String)
                For Each s As Series In mSeries
                    Texts.Add(IIf(s.LegendText <> "", s.LegendText, s.Name))
                Next
                Dim h As Single = g.MeasureString("Ag", l.Font).Height
                Dim Widths As New List(Of Single)
                For Each s As String In Texts
                    Widths.Add(g.MeasureString(s, l.Font).Width + h + 12)
                Next
                Dim r As RectangleF
                If l.Docking = LegendDocking.Bottom Then
                    Dim w As Single = 0
                    For Each x As Single In Widths
                        w += x
                    Next
                    r = New RectangleF(Free.X + (Free.Width - w) / 2, Free.Bottom - h - 6, w, h + 6)
                    Free.Height -= r.Height + 4
                Else
                    Dim w As Single = 0
                    For Each x As Single In Widths
                        w = Math.Max(w, x)
                    Next
                    r = New RectangleF(Free.Right - w, Free.Y + 10, w, Texts.Count * (h + 4) + 4)
                    Free.Width -= w + 4
                End If
                If Not l.BackColor.IsEmpty Then
                    Using b As New SolidBrush(l.BackColor)
                        g.FillRectangle(b, r)
                    End Using
                End If
                If Not l.BorderColor.IsEmpty Then
                    Using p As New Pen(l.BorderColor)
                        p.DashStyle = DashOf(l.BorderStyle)
                        g.DrawRectangle(p, r.X, r.Y, r.Width, r.Height)
                    End Using
                End If
                Dim x0 As Single = r.X + 3, y0 As Single = r.Y + 3
                For i As Integer = 0 To Texts.Count - 1
                    Using b As New SolidBrush(SeriesColor(i))
                        g.FillRectangle(b, x0, y0 + 2, h - 4, h - 4)
                    End Using
                    g.DrawString(Texts(i), l.Font, Brushes.Black, x0 + h, y0)
                    If l.Docking = LegendDocking.Bottom Then x0 += Widths(i) Else y0 += h + 4
                Next
                Exit For
            Next

            ' Only the first chart area is drawn; the real chart lays out and draws each area in
            ' the collection.
            If mChartAreas.Count > 0 Then
                Dim Area As ChartArea = mChartAreas(0)
                DrawArea(g, Area, IIf(Area.Position.Auto, Free, Area.Position.ToRectangle(Bounds)))
            End If
        End Sub

        ''' <summary>
        ''' ناحیه نمودار: شبکه و برچسب های محور Y، برچسب نقطه ها زیر محور X، و برای هر نقطه یک
        ''' ستون از هر سری با مقدار آن بالای ستون.
        ''' </summary>
        Private Sub DrawArea(ByVal g As Graphics, ByVal Area As ChartArea, ByVal r As RectangleF)
            If Not Area.BackColor.IsEmpty Then
                Using b As New SolidBrush(Area.BackColor)
                    g.FillRectangle(b, r)
                End Using
            End If
            If Area.BorderStyle <> ChartDashStyle.NotSet Then
                Using p As New Pen(Area.BorderColor)
                    p.DashStyle = DashOf(Area.BorderStyle)
                    g.DrawRectangle(p, r.X, r.Y, r.Width, r.Height)
                End Using
            End If

            ' Points to show, and the window of them the scroll bar gives
            Dim Count As Integer = 0
            For Each s As Series In mSeries
                Count = Math.Max(Count, s.Points.Count)
            Next
            Dim Visible As Integer = Count, First As Integer = 0
            Dim ViewSize As Double = Area.AxisX.View.Size
            ' The view's scroll bar is a separate HScrollBar docked along the bottom of the whole
            ' control, not one drawn inside the chart area as in the real chart.
            If Not Double.IsNaN(ViewSize) AndAlso ViewSize >= 1 AndAlso ViewSize < Count Then
                Visible = CInt(ViewSize)
                If Not ScrollX.Visible OrElse ScrollX.Maximum <> Count - 1 OrElse ScrollX.LargeChange <> Visible Then
                    ScrollX.Minimum = 0
                    ScrollX.Maximum = Count - 1
                    ScrollX.LargeChange = Visible
                    ScrollX.SmallChange = 1
                    If ScrollX.Value > Count - Visible Then ScrollX.Value = Count - Visible
                    ScrollX.Visible = True
                End If
                First = Math.Min(ScrollX.Value, Count - Visible)
            ElseIf ScrollX.Visible Then
                ScrollX.Value = 0
                ScrollX.Visible = False
            End If

            ' Y range, always taking in zero
            Dim Min As Double = 0, Max As Double = 0
            For Each s As Series In mSeries
                For i As Integer = First To Math.Min(First + Visible, s.Points.Count) - 1
                    If s.Points(i).Empty Then Continue For
                    Min = Math.Min(Min, s.Points(i).YValues(0))
                    Max = Math.Max(Max, s.Points(i).YValues(0))
                Next
            Next
            If Max = Min Then Max = Min + 1
            Dim YStep As Double = StepOf(Max - Min, Area.AxisY.Interval)
            Min = Math.Floor(Min / YStep) * YStep
            Max = Math.Ceiling(Max / YStep) * YStep

            Dim YFont As Font = Area.AxisY.LabelStyle.Font
            Dim XFont As Font = Area.AxisX.LabelStyle.Font
            Dim YLabelWidth As Single = 0
            Dim v As Double = Min
            While v <= Max + YStep / 2
                YLabelWidth = Math.Max(YLabelWidth, g.MeasureString(FormatValue(v, Area.AxisY.LabelStyle.Format), YFont).Width)
                v += YStep
            End While
            Dim XLabelHeight As Single = g.MeasureString("Ag", XFont).Height
            Dim XLabelWidth As Single = 0
            For Each s As Series In mSeries
                For i As Integer = First To Math.Min(First + Visible, s.Points.Count) - 1
                    XLabelWidth = Math.Max(XLabelWidth, g.MeasureString(s.Points(i).AxisLabel, XFont).Width)
                Next
                Exit For
            Next
            Dim Plot As New RectangleF(r.X + YLabelWidth + 8, r.Y + 8, r.Width - YLabelWidth - 16, r.Height - 16 - XLabelHeight)
            Dim Slot As Single = IIf(Visible > 0, Plot.Width / Math.Max(Visible, 1), Plot.Width)
            ' Labels too wide for their slot are drawn turned upward, in a taller band.
            Dim Turned As Boolean = Visible > 0 AndAlso XLabelWidth > Slot - 2
            If Turned Then
                Dim Band As Single = Math.Min(XLabelWidth, r.Height * 0.4!)
                Plot.Height -= Band - XLabelHeight
            End If
            If Plot.Width < 10 OrElse Plot.Height < 10 Then Return

            Dim Yof = Function(Value As Double) CSng(Plot.Bottom - (Value - Min) / (Max - Min) * Plot.Height)

            ' Y grid lines and labels
            Using GridPen As New Pen(Area.AxisY.MajorGrid.LineColor), LabelFormat As New StringFormat With {.Alignment = StringAlignment.Far, .LineAlignment = StringAlignment.Center}
                v = Min
                While v <= Max + YStep / 2
                    Dim y As Single = Yof(v)
                    If Area.AxisY.MajorGrid.Enabled Then g.DrawLine(GridPen, Plot.Left, y, Plot.Right, y)
                    g.DrawString(FormatValue(v, Area.AxisY.LabelStyle.Format), YFont, Brushes.Black, New RectangleF(r.X, y - 10, YLabelWidth + 4, 20), LabelFormat)
                    v += YStep
                End While
            End Using

            ' Bars
            Dim Shown As New List(Of Series)
            For Each s As Series In mSeries
                If s.Points.Count > 0 Then Shown.Add(s)
            Next
            Dim BarWidth As Single = IIf(Shown.Count > 0, Slot * 0.8! / Math.Max(Shown.Count, 1), 0)
            Dim Zero As Single = Yof(Math.Max(Min, 0))
            For k As Integer = 0 To Shown.Count - 1
                Dim s As Series = Shown(k)
                Dim c As Color = SeriesColor(mSeries.IndexOf(s))
                For i As Integer = First To Math.Min(First + Visible, s.Points.Count) - 1
                    Dim p As DataPoint = s.Points(i)
                    If p.Empty Then Continue For
                    Dim x As Single = Plot.Left + (i - First) * Slot + Slot * 0.1! + k * BarWidth
                    Dim y As Single = Yof(p.YValues(0))
                    Dim Bar As New RectangleF(x, Math.Min(y, Zero), BarWidth, Math.Max(Math.Abs(Zero - y), 1))
                    If s.BackGradientType <> GradientType.None AndAlso Not s.BackGradientEndColor.IsEmpty Then
                        ' As with the chart background, any series gradient but LeftRight runs top
                        ' to bottom here instead of following its gradient type.
                        Using b As New LinearGradientBrush(Bar, c, s.BackGradientEndColor, If(s.BackGradientType = GradientType.LeftRight, 0.0!, 90.0!))
                            g.FillRectangle(b, Bar)
                        End Using
                    Else
                        Using b As New SolidBrush(c)
                            g.FillRectangle(b, Bar)
                        End Using
                    End If
                    If Not s.BorderColor.IsEmpty Then
                        Using Border As New Pen(s.BorderColor)
                            g.DrawRectangle(Border, Bar.X, Bar.Y, Bar.Width, Bar.Height)
                        End Using
                    End If
                    DrawValue(g, FormatValue(p.YValues(0), s.LabelFormat), s.Font, x + BarWidth / 2, Bar.Y, BarWidth)
                Next
            Next

            ' X labels, from the first series that has points
            If Shown.Count > 0 Then
                Dim s As Series = Shown(0)
                Using GridPen As New Pen(Area.AxisX.MajorGrid.LineColor), Center As New StringFormat With {.Alignment = StringAlignment.Center}
                    For i As Integer = First To Math.Min(First + Visible, s.Points.Count) - 1
                        Dim Mid As Single = Plot.Left + (i - First + 0.5!) * Slot
                        If Area.AxisX.MajorGrid.Enabled Then g.DrawLine(GridPen, Plot.Left + (i - First) * Slot, Plot.Top, Plot.Left + (i - First) * Slot, Plot.Bottom)
                        If Turned Then
                            Dim State As GraphicsState = g.Save()
                            g.TranslateTransform(Mid - XLabelHeight / 2, Plot.Bottom + 4)
                            g.RotateTransform(90)
                            g.DrawString(s.Points(i).AxisLabel, XFont, Brushes.Black, 0, -XLabelHeight)
                            g.Restore(State)
                        Else
                            g.DrawString(s.Points(i).AxisLabel, XFont, Brushes.Black, New RectangleF(Mid - Slot / 2, Plot.Bottom + 3, Slot, XLabelHeight + 2), Center)
                        End If
                    Next
                End Using
            End If

            ' Axis lines
            Using XPen As New Pen(Area.AxisX.LineColor), YPen As New Pen(Area.AxisY.LineColor)
                g.DrawLine(XPen, Plot.Left, Zero, Plot.Right, Zero)
                g.DrawLine(YPen, Plot.Left, Plot.Top, Plot.Left, Plot.Bottom)
            End Using
        End Sub

        ''' <summary>
        ''' مقدار نقطه بالای ستون: افقی اگر در پهنای ستون و فاصله کنارش جا شود، وگرنه رو به بالا؛
        ''' ستونی که از بلندی یک سطر باریک تر است مقدارش را نمی نویسد (روی هم می افتادند).
        ''' </summary>
        Private Shared Sub DrawValue(ByVal g As Graphics, ByVal Text As String, ByVal Font As Font, ByVal Center As Single, ByVal Top As Single, ByVal BarWidth As Single)
            Dim Size As SizeF = g.MeasureString(Text, Font)
            If Size.Width <= BarWidth * 1.25! Then
                g.DrawString(Text, Font, Brushes.Black, Center - Size.Width / 2, Top - Size.Height)
            ElseIf Size.Height <= BarWidth * 1.25! Then
                Dim State As GraphicsState = g.Save()
                g.TranslateTransform(Center - Size.Height / 2, Top - 2)
                g.RotateTransform(-90)
                g.DrawString(Text, Font, Brushes.Black, 0, 0)
                g.Restore(State)
            End If
        End Sub

#End Region

    End Class

End Namespace
