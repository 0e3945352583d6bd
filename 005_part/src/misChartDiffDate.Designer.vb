<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class misChartDiffDate
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea1 As Dundas.Charting.WinControl.ChartArea = New Dundas.Charting.WinControl.ChartArea
        Dim Legend1 As Dundas.Charting.WinControl.Legend = New Dundas.Charting.WinControl.Legend
        Dim Series1 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series
        Dim Series2 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series
        Dim Title1 As Dundas.Charting.WinControl.Title = New Dundas.Charting.WinControl.Title
        Me.Chart1 = New Dundas.Charting.WinControl.Chart
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Chart1
        '
        Me.Chart1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chart1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Chart1.BackGradientEndColor = System.Drawing.Color.White
        Me.Chart1.BackGradientType = Dundas.Charting.WinControl.GradientType.TopBottom
        Me.Chart1.BorderLineColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.Chart1.BorderLineStyle = Dundas.Charting.WinControl.ChartDashStyle.Solid
        Me.Chart1.BorderLineWidth = 2
        Me.Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.Emboss
        ChartArea1.AlignOrientation = CType((Dundas.Charting.WinControl.AreaAlignOrientation.Horizontal Or Dundas.Charting.WinControl.AreaAlignOrientation.Vertical), Dundas.Charting.WinControl.AreaAlignOrientation)
        CType(ChartArea1, Dundas.Charting.WinControl.ChartArea3D).Area3DStyle.Perspective = 10
        CType(ChartArea1, Dundas.Charting.WinControl.ChartArea3D).Area3DStyle.RightAngleAxes = False
        CType(ChartArea1, Dundas.Charting.WinControl.ChartArea3D).Area3DStyle.WallWidth = 0
        CType(ChartArea1, Dundas.Charting.WinControl.ChartArea3D).Area3DStyle.XAngle = 15
        CType(ChartArea1, Dundas.Charting.WinControl.ChartArea3D).Area3DStyle.YAngle = 5
        ChartArea1.AxisX.LabelsAutoFit = False
        CType(ChartArea1.AxisX, Dundas.Charting.WinControl.AxisLabels).LabelStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(ChartArea1.AxisX, Dundas.Charting.WinControl.AxisLabels).LabelStyle.Interval = 1
        CType(ChartArea1.AxisX, Dundas.Charting.WinControl.AxisLabels).LabelStyle.IntervalOffset = 0
        CType(ChartArea1.AxisX, Dundas.Charting.WinControl.AxisLabels).LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        CType(ChartArea1.AxisX, Dundas.Charting.WinControl.AxisLabels).LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisX.MajorGrid.Enabled = False
        ChartArea1.AxisX.MajorGrid.Interval = 0
        ChartArea1.AxisX.MajorGrid.IntervalOffset = 0
        ChartArea1.AxisX.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        CType(ChartArea1.AxisX.MajorTickMark, Dundas.Charting.WinControl.Grid).Enabled = False
        CType(ChartArea1.AxisX.MajorTickMark, Dundas.Charting.WinControl.Grid).Interval = 0
        CType(ChartArea1.AxisX.MajorTickMark, Dundas.Charting.WinControl.Grid).IntervalOffset = 0
        CType(ChartArea1.AxisX.MajorTickMark, Dundas.Charting.WinControl.Grid).IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        CType(ChartArea1.AxisX.MajorTickMark, Dundas.Charting.WinControl.Grid).IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.TitleFont = New System.Drawing.Font("Tahoma", 8.25!)
        ChartArea1.AxisX2.LabelsAutoFit = False
        ChartArea1.AxisX2.LabelsAutoFitStyle = CType((((((((Dundas.Charting.WinControl.LabelsAutoFitStyle.IncreaseFont Or Dundas.Charting.WinControl.LabelsAutoFitStyle.DecreaseFont) _
                    Or Dundas.Charting.WinControl.LabelsAutoFitStyle.OffsetLabels) _
                    Or Dundas.Charting.WinControl.LabelsAutoFitStyle.LabelsAngleStep30) _
                    Or Dundas.Charting.WinControl.LabelsAutoFitStyle.LabelsAngleStep45) _
                    Or Dundas.Charting.WinControl.LabelsAutoFitStyle.LabelsAngleStep90) _
                    Or Dundas.Charting.WinControl.LabelsAutoFitStyle.WordWrap)), Dundas.Charting.WinControl.LabelsAutoFitStyle)
        CType(ChartArea1.AxisX2, Dundas.Charting.WinControl.AxisLabels).LabelStyle.Font = New System.Drawing.Font("Tahoma", 8.25!)
        CType(ChartArea1.AxisX2, Dundas.Charting.WinControl.AxisLabels).LabelStyle.Interval = 0
        CType(ChartArea1.AxisX2, Dundas.Charting.WinControl.AxisLabels).LabelStyle.IntervalOffset = 0
        CType(ChartArea1.AxisX2, Dundas.Charting.WinControl.AxisLabels).LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        CType(ChartArea1.AxisX2, Dundas.Charting.WinControl.AxisLabels).LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisX2.MajorGrid.Interval = 0
        ChartArea1.AxisX2.MajorGrid.IntervalOffset = 0
        ChartArea1.AxisX2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        CType(ChartArea1.AxisX2.MajorTickMark, Dundas.Charting.WinControl.Grid).Interval = 0
        CType(ChartArea1.AxisX2.MajorTickMark, Dundas.Charting.WinControl.Grid).IntervalOffset = 0
        CType(ChartArea1.AxisX2.MajorTickMark, Dundas.Charting.WinControl.Grid).IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        CType(ChartArea1.AxisX2.MajorTickMark, Dundas.Charting.WinControl.Grid).IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.LabelsAutoFit = False
        CType(ChartArea1.AxisY, Dundas.Charting.WinControl.AxisLabels).LabelStyle.Font = New System.Drawing.Font("Tahoma", 8.25!)
        CType(ChartArea1.AxisY, Dundas.Charting.WinControl.AxisLabels).LabelStyle.Format = "C0"
        CType(ChartArea1.AxisY, Dundas.Charting.WinControl.AxisLabels).LabelStyle.Interval = 0
        CType(ChartArea1.AxisY, Dundas.Charting.WinControl.AxisLabels).LabelStyle.IntervalOffset = 0
        CType(ChartArea1.AxisY, Dundas.Charting.WinControl.AxisLabels).LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        CType(ChartArea1.AxisY, Dundas.Charting.WinControl.AxisLabels).LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisY.MajorGrid.Interval = 0
        ChartArea1.AxisY.MajorGrid.IntervalOffset = 0
        ChartArea1.AxisY.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gray
        CType(ChartArea1.AxisY.MajorTickMark, Dundas.Charting.WinControl.Grid).Interval = 0
        CType(ChartArea1.AxisY.MajorTickMark, Dundas.Charting.WinControl.Grid).IntervalOffset = 0
        CType(ChartArea1.AxisY.MajorTickMark, Dundas.Charting.WinControl.Grid).IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        CType(ChartArea1.AxisY.MajorTickMark, Dundas.Charting.WinControl.Grid).IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.TitleFont = New System.Drawing.Font("Tahoma", 8.25!)
        CType(ChartArea1.AxisY2, Dundas.Charting.WinControl.AxisLabels).LabelStyle.Interval = 0
        CType(ChartArea1.AxisY2, Dundas.Charting.WinControl.AxisLabels).LabelStyle.IntervalOffset = 0
        CType(ChartArea1.AxisY2, Dundas.Charting.WinControl.AxisLabels).LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        CType(ChartArea1.AxisY2, Dundas.Charting.WinControl.AxisLabels).LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MajorGrid.Interval = 0
        ChartArea1.AxisY2.MajorGrid.IntervalOffset = 0
        ChartArea1.AxisY2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        CType(ChartArea1.AxisY2.MajorTickMark, Dundas.Charting.WinControl.Grid).Interval = 0
        CType(ChartArea1.AxisY2.MajorTickMark, Dundas.Charting.WinControl.Grid).IntervalOffset = 0
        CType(ChartArea1.AxisY2.MajorTickMark, Dundas.Charting.WinControl.Grid).IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        CType(ChartArea1.AxisY2.MajorTickMark, Dundas.Charting.WinControl.Grid).IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.BackColor = System.Drawing.Color.WhiteSmoke
        ChartArea1.BackGradientEndColor = System.Drawing.Color.White
        ChartArea1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.BorderStyle = Dundas.Charting.WinControl.ChartDashStyle.Solid
        ChartArea1.Name = "Default"
        ChartArea1.Position.Auto = False
        ChartArea1.Position.Height = 69.0!
        ChartArea1.Position.Width = 96.0!
        ChartArea1.Position.Y = 18.0!
        ChartArea1.ShadowColor = System.Drawing.Color.Transparent
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.AutoFitText = False
        Legend1.BackColor = System.Drawing.Color.Transparent
        Legend1.BorderColor = System.Drawing.Color.Transparent
        Legend1.Docking = Dundas.Charting.WinControl.LegendDocking.Bottom
        Legend1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Legend1.LegendStyle = Dundas.Charting.WinControl.LegendStyle.Row
        Legend1.Name = "Default"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(9, 7)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = CType(12, Dundas.Charting.WinControl.ChartColorPalette)
        Series1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(105, Byte), Integer))
        Series1.Color = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(146, Byte), Integer))
        Series1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Series1.LabelFormat = "###,###"
        Series1.Name = "اسناد دریافتی"
        Series1.ShadowOffset = 2
        Series1.ValueMembersY = "Sum1"
        Series1.ValueMemberX = "cMonth"
        Series1.XValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Series1.YValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Series2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(105, Byte), Integer))
        Series2.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(10, Byte), Integer))
        Series2.LabelFormat = "###,###"
        Series2.Name = "اسناد پراختی"
        Series2.ShadowOffset = 2
        Series2.ValueMembersY = "Sum2"
        Series2.ValueMemberX = "cMonth"
        Series2.XValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Series2.YValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Size = New System.Drawing.Size(737, 445)
        Me.Chart1.SoftShadows = False
        Me.Chart1.TabIndex = 1
        Me.Chart1.Text = "Chart1"
        Title1.Alignment = System.Drawing.ContentAlignment.TopRight
        Title1.Color = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(105, Byte), Integer))
        Title1.DockToChartArea = "Default"
        Title1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Title1.Name = "Title1"
        Title1.Position.Auto = False
        Title1.Position.Height = 4.5!
        Title1.Position.Width = 83.09457!
        Title1.Position.X = 12.0!
        Title1.Position.Y = 13.0!
        Title1.ShadowColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Title1.ShadowOffset = 3
        Title1.Text = "نمودار اسناد دریافتی و پرداختی"
        Me.Chart1.Titles.Add(Title1)
        Me.Chart1.UI.Toolbar.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.Chart1.UI.Toolbar.BorderSkin.PageColor = System.Drawing.Color.Transparent
        Me.Chart1.UI.Toolbar.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.Emboss
        Me.Chart1.UI.Toolbar.BorderWidth = 2
        Me.Chart1.UI.Toolbar.Enabled = True
        Me.Chart1.UI.Toolbar.Placement = Dundas.Charting.WinControl.ToolbarPlacement.Bottom
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 492)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(750, 22)
        Me.StatusStrip1.TabIndex = 62
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'misChartDiffDate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(750, 514)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Chart1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Name = "misChartDiffDate"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "نمودار میزان گردش گروه ها"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Chart1 As Dundas.Charting.WinControl.Chart
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
End Class
