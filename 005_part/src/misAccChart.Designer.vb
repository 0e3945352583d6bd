<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class misAccChart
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
        Me.components = New System.ComponentModel.Container
        Dim ChartArea1 As Dundas.Charting.WinControl.ChartArea = New Dundas.Charting.WinControl.ChartArea
        Dim Legend1 As Dundas.Charting.WinControl.Legend = New Dundas.Charting.WinControl.Legend
        Dim Series1 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series
        Dim Series2 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series
        Dim Title1 As Dundas.Charting.WinControl.Title = New Dundas.Charting.WinControl.Title
        Me.Chart1 = New Dundas.Charting.WinControl.Chart
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtKala2 = New Component_Library.PopupComboBox
        Me.txtKalaName2 = New System.Windows.Forms.Label
        Me.lbl2 = New System.Windows.Forms.Label
        Me.txtKalaName1 = New System.Windows.Forms.Label
        Me.txtKala1 = New Component_Library.PopupComboBox
        Me.lbl1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cmbFsl = New Component_Library.CustomComboBox
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Chart1
        '
        Me.Chart1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Chart1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Chart1.BackGradientEndColor = System.Drawing.Color.White
        Me.Chart1.BorderLineColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.Chart1.BorderLineStyle = Dundas.Charting.WinControl.ChartDashStyle.Solid
        Me.Chart1.BorderLineWidth = 2
        Me.Chart1.BorderSkin.FrameBackColor = System.Drawing.Color.CornflowerBlue
        Me.Chart1.BorderSkin.FrameBackGradientEndColor = System.Drawing.Color.CornflowerBlue
        Me.Chart1.BorderSkin.PageColor = System.Drawing.SystemColors.Control
        Me.Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.Emboss
        ChartArea1.Area3DStyle.WallWidth = 4
        ChartArea1.Area3DStyle.XAngle = 15
        ChartArea1.Area3DStyle.YAngle = 10
        ChartArea1.AxisX.LabelStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisX.LabelStyle.Format = "G"
        ChartArea1.AxisX.LabelStyle.Interval = 1.0R
        ChartArea1.AxisX.LabelStyle.IntervalOffset = 0R
        ChartArea1.AxisX.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisX.MajorGrid.Interval = 1.0R
        ChartArea1.AxisX.MajorGrid.IntervalOffset = 0R
        ChartArea1.AxisX.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea1.AxisX.MajorTickMark.Interval = 0R
        ChartArea1.AxisX.MajorTickMark.IntervalOffset = 0R
        ChartArea1.AxisX.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorTickMark.Style = Dundas.Charting.WinControl.TickMarkStyle.None
        ChartArea1.AxisX.MinorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea1.AxisX2.LabelsAutoFit = False
        ChartArea1.AxisX2.LabelsAutoFitStyle = CType(127, Dundas.Charting.WinControl.LabelsAutoFitStyle)
        ChartArea1.AxisX2.LabelStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisX2.LabelStyle.Interval = 0R
        ChartArea1.AxisX2.LabelStyle.IntervalOffset = 0R
        ChartArea1.AxisX2.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.MajorGrid.Interval = 0R
        ChartArea1.AxisX2.MajorGrid.IntervalOffset = 0R
        ChartArea1.AxisX2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.MajorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea1.AxisX2.MajorTickMark.Interval = 0R
        ChartArea1.AxisX2.MajorTickMark.IntervalOffset = 0R
        ChartArea1.AxisX2.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.MinorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea1.AxisY.Interval = 1.0R
        ChartArea1.AxisY.LabelsAutoFit = False
        ChartArea1.AxisY.LabelStyle.Format = "C0"
        ChartArea1.AxisY.LabelStyle.Interval = 0R
        ChartArea1.AxisY.LabelStyle.IntervalOffset = 0R
        ChartArea1.AxisY.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisY.MajorGrid.Interval = 0R
        ChartArea1.AxisY.MajorGrid.IntervalOffset = 0R
        ChartArea1.AxisY.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea1.AxisY.MajorTickMark.Interval = 0R
        ChartArea1.AxisY.MajorTickMark.IntervalOffset = 0R
        ChartArea1.AxisY.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.MinorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea1.AxisY2.LabelStyle.Interval = 0R
        ChartArea1.AxisY2.LabelStyle.IntervalOffset = 0R
        ChartArea1.AxisY2.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MajorGrid.Interval = 0R
        ChartArea1.AxisY2.MajorGrid.IntervalOffset = 0R
        ChartArea1.AxisY2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea1.AxisY2.MajorTickMark.Interval = 0R
        ChartArea1.AxisY2.MajorTickMark.IntervalOffset = 0R
        ChartArea1.AxisY2.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MinorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea1.BackColor = System.Drawing.Color.White
        ChartArea1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(105, Byte), Integer))
        ChartArea1.BorderStyle = Dundas.Charting.WinControl.ChartDashStyle.Solid
        ChartArea1.Name = "Default"
        ChartArea1.Position.Auto = False
        ChartArea1.Position.Height = 64.0!
        ChartArea1.Position.Width = 95.0!
        ChartArea1.Position.Y = 20.0!
        ChartArea1.ShadowOffset = 2
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.AutoFitText = False
        Legend1.BackColor = System.Drawing.Color.White
        Legend1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(105, Byte), Integer))
        Legend1.BorderStyle = Dundas.Charting.WinControl.ChartDashStyle.Dot
        Legend1.Docking = Dundas.Charting.WinControl.LegendDocking.Bottom
        Legend1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend1.LegendStyle = Dundas.Charting.WinControl.LegendStyle.Row
        Legend1.Name = "Default"
        Legend1.ShadowOffset = 2
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(5, 12)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = CType(12, Dundas.Charting.WinControl.ChartColorPalette)
        Series1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Series1.LabelFormat = "###,###"
        Series1.Name = "بد"
        Series1.ShadowOffset = 2
        Series1.XValueType = CType(4, Dundas.Charting.WinControl.ChartValueTypes)
        Series1.YValueType = CType(4, Dundas.Charting.WinControl.ChartValueTypes)
        Series2.LabelFormat = "###,###"
        Series2.Name = "بس"
        Series2.XValueType = CType(1, Dundas.Charting.WinControl.ChartValueTypes)
        Series2.YValueType = CType(1, Dundas.Charting.WinControl.ChartValueTypes)
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Size = New System.Drawing.Size(742, 399)
        Me.Chart1.TabIndex = 1
        Me.Chart1.Text = "Chart1"
        Me.Chart1.TextAntiAliasingQuality = CType(0, Dundas.Charting.WinControl.TextAntiAliasingQuality)
        Title1.Alignment = System.Drawing.ContentAlignment.MiddleRight
        Title1.Color = System.Drawing.Color.DarkBlue
        Title1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Title1.Name = "Title1"
        Title1.ShadowColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Title1.ShadowOffset = 3
        Title1.Text = "نمودار میزان گردش حسابها"
        Me.Chart1.Titles.Add(Title1)
        Me.Chart1.UI.Toolbar.BorderColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.Chart1.UI.Toolbar.BorderSkin.PageColor = System.Drawing.Color.Transparent
        Me.Chart1.UI.Toolbar.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.Emboss
        Me.Chart1.UI.Toolbar.BorderWidth = 2
        Me.Chart1.UI.Toolbar.Enabled = True
        Me.Chart1.UI.Toolbar.Placement = CType(1, Dundas.Charting.WinControl.ToolbarPlacement)
        '
        'txtDateFrom
        '
        Me.txtDateFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtDateFrom.Location = New System.Drawing.Point(6, 13)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 32767
        Me.txtDateFrom.MoveWithEnter = True
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(118, 23)
        Me.txtDateFrom.TabIndex = 0
        '
        'txtDateTo
        '
        Me.txtDateTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtDateTo.Location = New System.Drawing.Point(6, 44)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 32767
        Me.txtDateTo.MoveWithEnter = True
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(118, 23)
        Me.txtDateTo.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(127, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 13)
        Me.Label8.TabIndex = 60
        Me.Label8.Text = "تا:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(124, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 13)
        Me.Label9.TabIndex = 58
        Me.Label9.Text = "از تاریخ:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtDateTo)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtDateFrom)
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkRed
        Me.GroupBox1.Location = New System.Drawing.Point(553, 412)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(187, 74)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 492)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(750, 22)
        Me.StatusStrip1.TabIndex = 62
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox2.Controls.Add(Me.txtKala2)
        Me.GroupBox2.Controls.Add(Me.txtKalaName2)
        Me.GroupBox2.Controls.Add(Me.lbl2)
        Me.GroupBox2.Controls.Add(Me.txtKalaName1)
        Me.GroupBox2.Controls.Add(Me.txtKala1)
        Me.GroupBox2.Controls.Add(Me.lbl1)
        Me.GroupBox2.ForeColor = System.Drawing.Color.DarkRed
        Me.GroupBox2.Location = New System.Drawing.Point(154, 412)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(395, 74)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'txtKala2
        '
        Me.txtKala2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKala2.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtKala2.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtKala2.Location = New System.Drawing.Point(270, 44)
        Me.txtKala2.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtKala2.MaxLength = 6
        Me.txtKala2.MoveWithEnter = False
        Me.txtKala2.Name = "txtKala2"
        Me.txtKala2.ReadOnly = False
        Me.txtKala2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtKala2.Size = New System.Drawing.Size(61, 23)
        Me.txtKala2.TabIndex = 1
        '
        'txtKalaName2
        '
        Me.txtKalaName2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKalaName2.BackColor = System.Drawing.Color.GhostWhite
        Me.txtKalaName2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtKalaName2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtKalaName2.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtKalaName2.Location = New System.Drawing.Point(8, 45)
        Me.txtKalaName2.Name = "txtKalaName2"
        Me.txtKalaName2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtKalaName2.Size = New System.Drawing.Size(258, 19)
        Me.txtKalaName2.TabIndex = 75
        '
        'lbl2
        '
        Me.lbl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl2.AutoSize = True
        Me.lbl2.ForeColor = System.Drawing.Color.Black
        Me.lbl2.Location = New System.Drawing.Point(334, 49)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(31, 13)
        Me.lbl2.TabIndex = 74
        Me.lbl2.Text = "تا کد:"
        '
        'txtKalaName1
        '
        Me.txtKalaName1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKalaName1.BackColor = System.Drawing.Color.GhostWhite
        Me.txtKalaName1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtKalaName1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtKalaName1.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtKalaName1.Location = New System.Drawing.Point(8, 16)
        Me.txtKalaName1.Name = "txtKalaName1"
        Me.txtKalaName1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtKalaName1.Size = New System.Drawing.Size(258, 19)
        Me.txtKalaName1.TabIndex = 72
        '
        'txtKala1
        '
        Me.txtKala1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKala1.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtKala1.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtKala1.Location = New System.Drawing.Point(270, 15)
        Me.txtKala1.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtKala1.MaxLength = 6
        Me.txtKala1.MoveWithEnter = False
        Me.txtKala1.Name = "txtKala1"
        Me.txtKala1.ReadOnly = False
        Me.txtKala1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtKala1.Size = New System.Drawing.Size(61, 23)
        Me.txtKala1.TabIndex = 0
        '
        'lbl1
        '
        Me.lbl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl1.AutoSize = True
        Me.lbl1.ForeColor = System.Drawing.Color.Black
        Me.lbl1.Location = New System.Drawing.Point(334, 19)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(32, 13)
        Me.lbl1.TabIndex = 71
        Me.lbl1.Text = "از کد:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox3.Controls.Add(Me.cmbFsl)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.ForeColor = System.Drawing.Color.DarkRed
        Me.GroupBox3.Location = New System.Drawing.Point(553, 412)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(187, 74)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Visible = False
        '
        'cmbFsl
        '
        Me.cmbFsl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbFsl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFsl.FlatComboStyle = Component_Library.CustomComboBox.styles.Flat
        Me.cmbFsl.FormattingEnabled = True
        Me.cmbFsl.Items.AddRange(New Object() {"بهار", "تابستان", "پاییز", "زمستان"})
        Me.cmbFsl.Location = New System.Drawing.Point(23, 15)
        Me.cmbFsl.Name = "cmbFsl"
        Me.cmbFsl.Size = New System.Drawing.Size(100, 21)
        Me.cmbFsl.TabIndex = 92
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(128, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "فصل : "
        '
        'misAccChart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(750, 514)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.Name = "misAccChart"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "نمودار میزان گردش گروه ها"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Chart1 As Dundas.Charting.WinControl.Chart
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtKalaName1 As System.Windows.Forms.Label
    Friend WithEvents txtKala1 As Component_Library.PopupComboBox
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents txtKala2 As Component_Library.PopupComboBox
    Friend WithEvents txtKalaName2 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbFsl As Component_Library.CustomComboBox
End Class
