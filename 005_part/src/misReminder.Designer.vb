<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class misReminder
    Inherits الماس.clsForm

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
        Dim ChartArea3 As Dundas.Charting.WinControl.ChartArea = New Dundas.Charting.WinControl.ChartArea
        Dim Legend3 As Dundas.Charting.WinControl.Legend = New Dundas.Charting.WinControl.Legend
        Dim Series13 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series
        Dim Series14 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(misReminder))
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode(" مشاهده چک های پرداختی سررسید شده")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("مشاهده چک های در جریان وصول و واگذاری")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("مشاهده سفارشات سررسید شده  ")
        Dim ChartArea4 As Dundas.Charting.WinControl.ChartArea = New Dundas.Charting.WinControl.ChartArea
        Dim Legend4 As Dundas.Charting.WinControl.Legend = New Dundas.Charting.WinControl.Legend
        Dim Series18 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series
        Dim Series19 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.txtTodayNote = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblToday = New Component_Library.CustomLabel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.colMab = New Component_Library.DataGridRowSelectedColumnControl
        Me.CustomLabel5 = New Component_Library.CustomLabel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.lblAlmas = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.lblTankU = New Component_Library.CustomLabel
        Me.colName = New Component_Library.DataGridRowSelectedColumnControl
        Me.grdAccount = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.colCode = New Component_Library.DataGridRowSelectedColumnControl
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.ChartDP = New Dundas.Charting.WinControl.Chart
        Me.CustomLabel4 = New Component_Library.CustomLabel
        Me.CustomLabel3 = New Component_Library.CustomLabel
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.imgDP = New System.Windows.Forms.PictureBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.cmbDP = New Component_Library.CustomComboBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.trvTodayReminder = New System.Windows.Forms.TreeView
        Me.lblNext = New System.Windows.Forms.Label
        Me.lblPreview = New System.Windows.Forms.Label
        Me.imgTodayReminder = New System.Windows.Forms.PictureBox
        Me.lblReminder = New Component_Library.CustomLabel
        Me.cmbProfitability = New Component_Library.CustomComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ChartProfitability = New Dundas.Charting.WinControl.Chart
        Me.CustomLabel1 = New Component_Library.CustomLabel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.imgProfitability = New System.Windows.Forms.PictureBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.ChartDP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.imgTodayReminder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartProfitability, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.imgProfitability, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel7
        '
        Me.Panel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Controls.Add(Me.txtTodayNote)
        Me.Panel7.Controls.Add(Me.PictureBox1)
        Me.Panel7.Controls.Add(Me.lblToday)
        Me.Panel7.Location = New System.Drawing.Point(3, 177)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(282, 166)
        Me.Panel7.TabIndex = 5
        '
        'txtTodayNote
        '
        Me.txtTodayNote.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtTodayNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.txtTodayNote.Location = New System.Drawing.Point(0, 29)
        Me.txtTodayNote.Multiline = True
        Me.txtTodayNote.Name = "txtTodayNote"
        Me.txtTodayNote.Size = New System.Drawing.Size(282, 135)
        Me.txtTodayNote.TabIndex = 95
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Location = New System.Drawing.Point(7, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 19)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 94
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'lblToday
        '
        Me.lblToday.Color1 = System.Drawing.Color.Transparent
        Me.lblToday.Color2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblToday.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblToday.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblToday.Effect = Component_Library.CustomLabel.Effect3D.Metal
        Me.lblToday.Font = My.MySettings.Default.tFont2
        Me.lblToday.ForeColor = System.Drawing.Color.White
        Me.lblToday.LinearGradient = Component_Library.CustomLabel.LinearGradients.Vertical
        Me.lblToday.Location = New System.Drawing.Point(0, 0)
        Me.lblToday.Name = "lblToday"
        Me.lblToday.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblToday.Shadow = System.Drawing.Color.DimGray
        Me.lblToday.Size = New System.Drawing.Size(282, 29)
        Me.lblToday.TabIndex = 88
        Me.lblToday.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Location = New System.Drawing.Point(7, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 19)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 95
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'colMab
        '
        Me.colMab.Format = ""
        Me.colMab.FormatInfo = Nothing
        Me.colMab.HeaderText = "مانده حساب"
        Me.colMab.MappingName = "Mab"
        Me.colMab.NullText = "0"
        Me.colMab.Width = 121
        '
        'CustomLabel5
        '
        Me.CustomLabel5.Color1 = System.Drawing.Color.Transparent
        Me.CustomLabel5.Color2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.CustomLabel5.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CustomLabel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.CustomLabel5.Effect = Component_Library.CustomLabel.Effect3D.Metal
        Me.CustomLabel5.Font = My.MySettings.Default.tFont2
        Me.CustomLabel5.ForeColor = System.Drawing.Color.White
        Me.CustomLabel5.LinearGradient = Component_Library.CustomLabel.LinearGradients.Vertical
        Me.CustomLabel5.Location = New System.Drawing.Point(0, 0)
        Me.CustomLabel5.Name = "CustomLabel5"
        Me.CustomLabel5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CustomLabel5.Shadow = System.Drawing.Color.DimGray
        Me.CustomLabel5.Size = New System.Drawing.Size(481, 29)
        Me.CustomLabel5.TabIndex = 88
        Me.CustomLabel5.Text = "مانده حساب نقد و بانک"
        Me.CustomLabel5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel8
        '
        Me.Panel8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Panel8.Controls.Add(Me.lblAlmas)
        Me.Panel8.Controls.Add(Me.PictureBox3)
        Me.Panel8.Controls.Add(Me.lblTankU)
        Me.Panel8.Location = New System.Drawing.Point(3, 349)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(282, 167)
        Me.Panel8.TabIndex = 6
        '
        'lblAlmas
        '
        Me.lblAlmas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlmas.Font = New System.Drawing.Font("ALMAS_N19", 33.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlmas.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblAlmas.Location = New System.Drawing.Point(0, 29)
        Me.lblAlmas.Name = "lblAlmas"
        Me.lblAlmas.Size = New System.Drawing.Size(282, 138)
        Me.lblAlmas.TabIndex = 95
        Me.lblAlmas.Text = "حسابداری  الماس نوین"
        Me.lblAlmas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Location = New System.Drawing.Point(7, 3)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(30, 19)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 94
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'lblTankU
        '
        Me.lblTankU.Color1 = System.Drawing.Color.Transparent
        Me.lblTankU.Color2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblTankU.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTankU.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTankU.Effect = Component_Library.CustomLabel.Effect3D.Metal
        Me.lblTankU.Font = My.MySettings.Default.tFont2
        Me.lblTankU.ForeColor = System.Drawing.Color.White
        Me.lblTankU.LinearGradient = Component_Library.CustomLabel.LinearGradients.Vertical
        Me.lblTankU.Location = New System.Drawing.Point(0, 0)
        Me.lblTankU.Name = "lblTankU"
        Me.lblTankU.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTankU.Shadow = System.Drawing.Color.DimGray
        Me.lblTankU.Size = New System.Drawing.Size(282, 29)
        Me.lblTankU.TabIndex = 88
        Me.lblTankU.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'colName
        '
        Me.colName.Format = ""
        Me.colName.FormatInfo = Nothing
        Me.colName.HeaderText = "نام حساب بانک"
        Me.colName.MappingName = "O_Name"
        Me.colName.Width = 249
        '
        'grdAccount
        '
        Me.grdAccount.AlternatingBackColor = System.Drawing.Color.White
        Me.grdAccount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdAccount.BackColor = System.Drawing.Color.White
        Me.grdAccount.BackgroundColor = System.Drawing.SystemColors.Window
        Me.grdAccount.CaptionBackColor = System.Drawing.Color.MistyRose
        Me.grdAccount.CaptionForeColor = System.Drawing.Color.MediumVioletRed
        Me.grdAccount.CaptionVisible = False
        Me.grdAccount.ColumnResize = -1
        Me.grdAccount.DataMember = ""
        Me.grdAccount.FlatMode = True
        Me.grdAccount.ForeColor = System.Drawing.Color.Black
        Me.grdAccount.GridLineColor = System.Drawing.Color.Gainsboro
        Me.grdAccount.HeaderBackColor = System.Drawing.Color.WhiteSmoke
        Me.grdAccount.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdAccount.LinkColor = System.Drawing.Color.Navy
        Me.grdAccount.Location = New System.Drawing.Point(0, 29)
        Me.grdAccount.MoveWithEnter = True
        Me.grdAccount.Name = "grdAccount"
        Me.grdAccount.ReadOnly = True
        Me.grdAccount.RowHeaderWidth = 16
        Me.grdAccount.SchemeColor = Component_Library.DataGridControl.Scheme.FuchsiaRed
        Me.grdAccount.SelectionBackColor = System.Drawing.Color.RoyalBlue
        Me.grdAccount.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        Me.grdAccount.SetColumnSize = 0
        Me.grdAccount.Size = New System.Drawing.Size(481, 135)
        Me.grdAccount.TabIndex = 96
        Me.grdAccount.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        Me.grdAccount.Tip = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.White
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.White
        Me.DataGridTableStyleControl1.DataGrid = Me.grdAccount
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.Black
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colCode, Me.colName, Me.colMab})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.FuchsiaRed
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.RoyalBlue
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        '
        'colCode
        '
        Me.colCode.Format = ""
        Me.colCode.FormatInfo = Nothing
        Me.colCode.HeaderText = "کد حساب"
        Me.colCode.MappingName = "O_Acc"
        Me.colCode.NullText = ""
        Me.colCode.Width = 74
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.grdAccount)
        Me.Panel6.Controls.Add(Me.PictureBox2)
        Me.Panel6.Controls.Add(Me.CustomLabel5)
        Me.Panel6.Location = New System.Drawing.Point(291, 349)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(481, 167)
        Me.Panel6.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(383, 137)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 90
        Me.Label2.Text = "محدوده تاریخ:"
        '
        'ChartDP
        '
        Me.ChartDP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChartDP.BorderSkin.PageColor = System.Drawing.Color.AliceBlue
        ChartArea3.Area3DStyle.Light = Dundas.Charting.WinControl.LightStyle.Realistic
        ChartArea3.AxisX.Interval = 1
        ChartArea3.AxisX.LabelsAutoFit = False
        ChartArea3.AxisX.LabelsAutoFitStyle = CType((((Dundas.Charting.WinControl.LabelsAutoFitStyle.IncreaseFont Or Dundas.Charting.WinControl.LabelsAutoFitStyle.DecreaseFont) _
                    Or Dundas.Charting.WinControl.LabelsAutoFitStyle.OffsetLabels) _
                    Or Dundas.Charting.WinControl.LabelsAutoFitStyle.LabelsAngleStep30), Dundas.Charting.WinControl.LabelsAutoFitStyle)
        ChartArea3.AxisX.LabelStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea3.AxisX.LabelStyle.Interval = 1
        ChartArea3.AxisX.LabelStyle.IntervalOffset = 0
        ChartArea3.AxisX.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisX.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisX.MajorGrid.Interval = 1
        ChartArea3.AxisX.MajorGrid.IntervalOffset = 0
        ChartArea3.AxisX.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisX.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisX.MajorTickMark.Interval = 1
        ChartArea3.AxisX.MajorTickMark.IntervalOffset = 0
        ChartArea3.AxisX.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisX.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisX2.LabelStyle.Interval = 0
        ChartArea3.AxisX2.LabelStyle.IntervalOffset = 0
        ChartArea3.AxisX2.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisX2.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisX2.MajorGrid.Interval = 0
        ChartArea3.AxisX2.MajorGrid.IntervalOffset = 0
        ChartArea3.AxisX2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisX2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisX2.MajorTickMark.Interval = 0
        ChartArea3.AxisX2.MajorTickMark.IntervalOffset = 0
        ChartArea3.AxisX2.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisX2.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY.Interval = 1
        ChartArea3.AxisY.LabelsAutoFit = False
        ChartArea3.AxisY.LabelsAutoFitStyle = CType((((Dundas.Charting.WinControl.LabelsAutoFitStyle.IncreaseFont Or Dundas.Charting.WinControl.LabelsAutoFitStyle.DecreaseFont) _
                    Or Dundas.Charting.WinControl.LabelsAutoFitStyle.OffsetLabels) _
                    Or Dundas.Charting.WinControl.LabelsAutoFitStyle.LabelsAngleStep30), Dundas.Charting.WinControl.LabelsAutoFitStyle)
        ChartArea3.AxisY.LabelStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea3.AxisY.LabelStyle.Format = "C0"
        ChartArea3.AxisY.LabelStyle.Interval = 0
        ChartArea3.AxisY.LabelStyle.IntervalOffset = 0
        ChartArea3.AxisY.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY.MajorGrid.Interval = 0
        ChartArea3.AxisY.MajorGrid.IntervalOffset = 0
        ChartArea3.AxisY.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY.MajorTickMark.Interval = 0
        ChartArea3.AxisY.MajorTickMark.IntervalOffset = 0
        ChartArea3.AxisY.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY2.LabelStyle.Interval = 0
        ChartArea3.AxisY2.LabelStyle.IntervalOffset = 0
        ChartArea3.AxisY2.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY2.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY2.MajorGrid.Interval = 0
        ChartArea3.AxisY2.MajorGrid.IntervalOffset = 0
        ChartArea3.AxisY2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY2.MajorTickMark.Interval = 0
        ChartArea3.AxisY2.MajorTickMark.IntervalOffset = 0
        ChartArea3.AxisY2.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY2.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.Name = "Default"
        ChartArea3.Position.Auto = False
        ChartArea3.Position.Height = 75.0!
        ChartArea3.Position.Width = 78.13472!
        ChartArea3.Position.X = 3.0!
        ChartArea3.Position.Y = 3.0!
        Me.ChartDP.ChartAreas.Add(ChartArea3)
        Legend3.AutoFitText = False
        Legend3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend3.Name = "Default"
        Me.ChartDP.Legends.Add(Legend3)
        Me.ChartDP.Location = New System.Drawing.Point(0, 29)
        Me.ChartDP.Name = "ChartDP"
        Me.ChartDP.Palette = Dundas.Charting.WinControl.ChartColorPalette.BrightPastel
        Series13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Series13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series13.Name = "دریافت"
        Series13.ShadowOffset = 1
        Series13.ValueMembersY = "Sum1"
        Series13.ValueMemberX = "cMonth"
        Series13.XValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Series13.YValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Series14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Series14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series14.Name = "پرداخت"
        Series14.ShadowOffset = 1
        Series14.ValueMembersY = "Sum2"
        Series14.ValueMemberX = "cMonth"
        Series14.XValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Series14.YValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Me.ChartDP.Series.Add(Series13)
        Me.ChartDP.Series.Add(Series14)
        Me.ChartDP.Size = New System.Drawing.Size(480, 135)
        Me.ChartDP.TabIndex = 89
        Me.ChartDP.Text = "Chart1"
        '
        'CustomLabel4
        '
        Me.CustomLabel4.Color1 = System.Drawing.Color.Transparent
        Me.CustomLabel4.Color2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.CustomLabel4.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CustomLabel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.CustomLabel4.Effect = Component_Library.CustomLabel.Effect3D.Metal
        Me.CustomLabel4.Font = My.MySettings.Default.tFont2
        Me.CustomLabel4.ForeColor = System.Drawing.Color.White
        Me.CustomLabel4.LinearGradient = Component_Library.CustomLabel.LinearGradients.Vertical
        Me.CustomLabel4.Location = New System.Drawing.Point(0, 0)
        Me.CustomLabel4.Name = "CustomLabel4"
        Me.CustomLabel4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CustomLabel4.Shadow = System.Drawing.Color.DimGray
        Me.CustomLabel4.Size = New System.Drawing.Size(481, 29)
        Me.CustomLabel4.TabIndex = 88
        Me.CustomLabel4.Text = "نمودار اسناد دریافتی و پرداختی"
        Me.CustomLabel4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CustomLabel3
        '
        Me.CustomLabel3.Color1 = System.Drawing.Color.Transparent
        Me.CustomLabel3.Color2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.CustomLabel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CustomLabel3.Effect = Component_Library.CustomLabel.Effect3D.Metal
        Me.CustomLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CustomLabel3.ForeColor = System.Drawing.Color.White
        Me.CustomLabel3.LinearGradient = Component_Library.CustomLabel.LinearGradients.Vertical
        Me.CustomLabel3.Location = New System.Drawing.Point(0, 0)
        Me.CustomLabel3.Name = "CustomLabel3"
        Me.CustomLabel3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CustomLabel3.Shadow = System.Drawing.Color.DimGray
        Me.CustomLabel3.Size = New System.Drawing.Size(798, 28)
        Me.CustomLabel3.TabIndex = 90
        Me.CustomLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Fuchsia
        Me.ImageList1.Images.SetKeyName(0, "Refresh.bmp")
        '
        'imgDP
        '
        Me.imgDP.BackColor = System.Drawing.Color.Transparent
        Me.imgDP.Location = New System.Drawing.Point(10, 2)
        Me.imgDP.Name = "imgDP"
        Me.imgDP.Size = New System.Drawing.Size(30, 19)
        Me.imgDP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgDP.TabIndex = 93
        Me.imgDP.TabStop = False
        Me.imgDP.Visible = False
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.Location = New System.Drawing.Point(10, 126)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(462, 2)
        Me.Panel4.TabIndex = 92
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.imgDP)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.cmbDP)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.ChartDP)
        Me.Panel3.Controls.Add(Me.CustomLabel4)
        Me.Panel3.Location = New System.Drawing.Point(291, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(481, 168)
        Me.Panel3.TabIndex = 2
        '
        'cmbDP
        '
        Me.cmbDP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbDP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDP.FlatComboStyle = Component_Library.CustomComboBox.styles.Flat3D
        Me.cmbDP.FormattingEnabled = True
        Me.cmbDP.Items.AddRange(New Object() {"این ماه", "ماه قبل", "این سال مالی"})
        Me.cmbDP.Location = New System.Drawing.Point(257, 134)
        Me.cmbDP.Name = "cmbDP"
        Me.cmbDP.Size = New System.Drawing.Size(121, 21)
        Me.cmbDP.TabIndex = 91
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.trvTodayReminder)
        Me.Panel2.Controls.Add(Me.lblNext)
        Me.Panel2.Controls.Add(Me.lblPreview)
        Me.Panel2.Controls.Add(Me.imgTodayReminder)
        Me.Panel2.Controls.Add(Me.lblReminder)
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(282, 168)
        Me.Panel2.TabIndex = 1
        '
        'trvTodayReminder
        '
        Me.trvTodayReminder.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.trvTodayReminder.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.trvTodayReminder.FullRowSelect = True
        Me.trvTodayReminder.Indent = 19
        Me.trvTodayReminder.ItemHeight = 20
        Me.trvTodayReminder.Location = New System.Drawing.Point(0, 29)
        Me.trvTodayReminder.Name = "trvTodayReminder"
        TreeNode4.ForeColor = System.Drawing.Color.Blue
        TreeNode4.Name = "ndCheckP"
        TreeNode4.NodeFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        TreeNode4.Text = " مشاهده چک های پرداختی سررسید شده"
        TreeNode5.ForeColor = System.Drawing.Color.Blue
        TreeNode5.Name = "ndCheckD"
        TreeNode5.NodeFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        TreeNode5.Text = "مشاهده چک های در جریان وصول و واگذاری"
        TreeNode6.ForeColor = System.Drawing.Color.Blue
        TreeNode6.Name = "ndSefaresh"
        TreeNode6.NodeFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TreeNode6.Text = "مشاهده سفارشات سررسید شده  "
        Me.trvTodayReminder.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode4, TreeNode5, TreeNode6})
        Me.trvTodayReminder.RightToLeftLayout = True
        Me.trvTodayReminder.Size = New System.Drawing.Size(282, 135)
        Me.trvTodayReminder.TabIndex = 89
        '
        'lblNext
        '
        Me.lblNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNext.Location = New System.Drawing.Point(82, 4)
        Me.lblNext.Name = "lblNext"
        Me.lblNext.Size = New System.Drawing.Size(32, 17)
        Me.lblNext.TabIndex = 96
        Me.lblNext.Visible = False
        '
        'lblPreview
        '
        Me.lblPreview.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPreview.Location = New System.Drawing.Point(245, 4)
        Me.lblPreview.Name = "lblPreview"
        Me.lblPreview.Size = New System.Drawing.Size(32, 17)
        Me.lblPreview.TabIndex = 95
        Me.lblPreview.Visible = False
        '
        'imgTodayReminder
        '
        Me.imgTodayReminder.BackColor = System.Drawing.Color.Transparent
        Me.imgTodayReminder.Location = New System.Drawing.Point(4, 2)
        Me.imgTodayReminder.Name = "imgTodayReminder"
        Me.imgTodayReminder.Size = New System.Drawing.Size(30, 19)
        Me.imgTodayReminder.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgTodayReminder.TabIndex = 94
        Me.imgTodayReminder.TabStop = False
        Me.imgTodayReminder.Visible = False
        '
        'lblReminder
        '
        Me.lblReminder.Color1 = System.Drawing.Color.Transparent
        Me.lblReminder.Color2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblReminder.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblReminder.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblReminder.Effect = Component_Library.CustomLabel.Effect3D.Metal
        Me.lblReminder.Font = My.MySettings.Default.tFont2
        Me.lblReminder.ForeColor = System.Drawing.Color.White
        Me.lblReminder.LinearGradient = Component_Library.CustomLabel.LinearGradients.Vertical
        Me.lblReminder.Location = New System.Drawing.Point(0, 0)
        Me.lblReminder.Name = "lblReminder"
        Me.lblReminder.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblReminder.Shadow = System.Drawing.Color.DimGray
        Me.lblReminder.Size = New System.Drawing.Size(282, 29)
        Me.lblReminder.TabIndex = 88
        Me.lblReminder.Text = "<        یادآوری های امروز        >"
        Me.lblReminder.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbProfitability
        '
        Me.cmbProfitability.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbProfitability.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProfitability.FlatComboStyle = Component_Library.CustomComboBox.styles.Flat3D
        Me.cmbProfitability.FormattingEnabled = True
        Me.cmbProfitability.Items.AddRange(New Object() {"این ماه", "ماه قبل", "این سال مالی"})
        Me.cmbProfitability.Location = New System.Drawing.Point(257, 131)
        Me.cmbProfitability.Name = "cmbProfitability"
        Me.cmbProfitability.Size = New System.Drawing.Size(121, 21)
        Me.cmbProfitability.TabIndex = 91
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(383, 134)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 90
        Me.Label1.Text = "محدوده تاریخ:"
        '
        'ChartProfitability
        '
        Me.ChartProfitability.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChartProfitability.BorderSkin.PageColor = System.Drawing.Color.AliceBlue
        ChartArea4.Area3DStyle.Light = Dundas.Charting.WinControl.LightStyle.Realistic
        ChartArea4.AxisX.Interval = 1
        ChartArea4.AxisX.LabelsAutoFit = False
        ChartArea4.AxisX.LabelsAutoFitStyle = CType((((Dundas.Charting.WinControl.LabelsAutoFitStyle.IncreaseFont Or Dundas.Charting.WinControl.LabelsAutoFitStyle.DecreaseFont) _
                    Or Dundas.Charting.WinControl.LabelsAutoFitStyle.OffsetLabels) _
                    Or Dundas.Charting.WinControl.LabelsAutoFitStyle.LabelsAngleStep30), Dundas.Charting.WinControl.LabelsAutoFitStyle)
        ChartArea4.AxisX.LabelStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisX.LabelStyle.Interval = 1
        ChartArea4.AxisX.LabelStyle.IntervalOffset = 0
        ChartArea4.AxisX.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisX.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisX.MajorGrid.Interval = 1
        ChartArea4.AxisX.MajorGrid.IntervalOffset = 0
        ChartArea4.AxisX.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisX.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisX.MajorTickMark.Interval = 1
        ChartArea4.AxisX.MajorTickMark.IntervalOffset = 0
        ChartArea4.AxisX.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisX.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisX2.LabelStyle.Interval = 0
        ChartArea4.AxisX2.LabelStyle.IntervalOffset = 0
        ChartArea4.AxisX2.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisX2.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisX2.MajorGrid.Interval = 0
        ChartArea4.AxisX2.MajorGrid.IntervalOffset = 0
        ChartArea4.AxisX2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisX2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisX2.MajorTickMark.Interval = 0
        ChartArea4.AxisX2.MajorTickMark.IntervalOffset = 0
        ChartArea4.AxisX2.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisX2.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY.Interval = 1
        ChartArea4.AxisY.LabelsAutoFit = False
        ChartArea4.AxisY.LabelsAutoFitStyle = CType((((Dundas.Charting.WinControl.LabelsAutoFitStyle.IncreaseFont Or Dundas.Charting.WinControl.LabelsAutoFitStyle.DecreaseFont) _
                    Or Dundas.Charting.WinControl.LabelsAutoFitStyle.OffsetLabels) _
                    Or Dundas.Charting.WinControl.LabelsAutoFitStyle.LabelsAngleStep30), Dundas.Charting.WinControl.LabelsAutoFitStyle)
        ChartArea4.AxisY.LabelStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisY.LabelStyle.Format = "C0"
        ChartArea4.AxisY.LabelStyle.Interval = 0
        ChartArea4.AxisY.LabelStyle.IntervalOffset = 0
        ChartArea4.AxisY.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY.MajorGrid.Interval = 0
        ChartArea4.AxisY.MajorGrid.IntervalOffset = 0
        ChartArea4.AxisY.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY.MajorTickMark.Interval = 0
        ChartArea4.AxisY.MajorTickMark.IntervalOffset = 0
        ChartArea4.AxisY.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY2.LabelStyle.Interval = 0
        ChartArea4.AxisY2.LabelStyle.IntervalOffset = 0
        ChartArea4.AxisY2.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY2.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY2.MajorGrid.Interval = 0
        ChartArea4.AxisY2.MajorGrid.IntervalOffset = 0
        ChartArea4.AxisY2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY2.MajorTickMark.Interval = 0
        ChartArea4.AxisY2.MajorTickMark.IntervalOffset = 0
        ChartArea4.AxisY2.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY2.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.Name = "Default"
        ChartArea4.Position.Auto = False
        ChartArea4.Position.Height = 75.0!
        ChartArea4.Position.Width = 78.13472!
        ChartArea4.Position.X = 3.0!
        ChartArea4.Position.Y = 3.0!
        Me.ChartProfitability.ChartAreas.Add(ChartArea4)
        Legend4.AutoFitText = False
        Legend4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend4.Name = "Default"
        Me.ChartProfitability.Legends.Add(Legend4)
        Me.ChartProfitability.Location = New System.Drawing.Point(0, 29)
        Me.ChartProfitability.Name = "ChartProfitability"
        Me.ChartProfitability.Palette = Dundas.Charting.WinControl.ChartColorPalette.BrightPastel
        Series18.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Series18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series18.Name = "خرید"
        Series18.ShadowOffset = 1
        Series18.ValueMembersY = "Sum1"
        Series18.ValueMemberX = "cMonth"
        Series18.XValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Series18.YValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Series19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Series19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series19.Name = "فروش"
        Series19.ShadowOffset = 1
        Series19.ValueMembersY = "Sum2"
        Series19.ValueMemberX = "cMonth"
        Series19.XValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Series19.YValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Me.ChartProfitability.Series.Add(Series18)
        Me.ChartProfitability.Series.Add(Series19)
        Me.ChartProfitability.Size = New System.Drawing.Size(480, 133)
        Me.ChartProfitability.TabIndex = 89
        Me.ChartProfitability.Text = "Chart1"
        '
        'CustomLabel1
        '
        Me.CustomLabel1.Color1 = System.Drawing.Color.Transparent
        Me.CustomLabel1.Color2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.CustomLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CustomLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CustomLabel1.Effect = Component_Library.CustomLabel.Effect3D.Metal
        Me.CustomLabel1.Font = My.MySettings.Default.tFont2
        Me.CustomLabel1.ForeColor = System.Drawing.Color.White
        Me.CustomLabel1.LinearGradient = Component_Library.CustomLabel.LinearGradients.Vertical
        Me.CustomLabel1.Location = New System.Drawing.Point(0, 0)
        Me.CustomLabel1.Name = "CustomLabel1"
        Me.CustomLabel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CustomLabel1.Shadow = System.Drawing.Color.DimGray
        Me.CustomLabel1.Size = New System.Drawing.Size(481, 29)
        Me.CustomLabel1.TabIndex = 88
        Me.CustomLabel1.Text = "نمودار خرید و فروش"
        Me.CustomLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.Location = New System.Drawing.Point(10, 124)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(462, 2)
        Me.Panel5.TabIndex = 92
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.imgProfitability)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.cmbProfitability)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ChartProfitability)
        Me.Panel1.Controls.Add(Me.CustomLabel1)
        Me.Panel1.Location = New System.Drawing.Point(291, 177)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(481, 166)
        Me.Panel1.TabIndex = 0
        '
        'imgProfitability
        '
        Me.imgProfitability.BackColor = System.Drawing.Color.Transparent
        Me.imgProfitability.Location = New System.Drawing.Point(10, 2)
        Me.imgProfitability.Name = "imgProfitability"
        Me.imgProfitability.Size = New System.Drawing.Size(30, 19)
        Me.imgProfitability.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgProfitability.TabIndex = 95
        Me.imgProfitability.TabStop = False
        Me.imgProfitability.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 62.83871!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.16129!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel8, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel7, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel6, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(14, 39)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.28902!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 49.71098!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 172.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(775, 519)
        Me.TableLayoutPanel1.TabIndex = 89
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'misReminder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(798, 567)
        Me.Controls.Add(Me.CustomLabel3)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.Name = "misReminder"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "گزارش سیستم"
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdAccount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.ChartDP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.imgTodayReminder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartProfitability, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.imgProfitability, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents txtTodayNote As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblToday As Component_Library.CustomLabel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents colMab As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents CustomLabel5 As Component_Library.CustomLabel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents lblAlmas As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTankU As Component_Library.CustomLabel
    Friend WithEvents colName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents grdAccount As Component_Library.DataGridControl
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colCode As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ChartDP As Dundas.Charting.WinControl.Chart
    Friend WithEvents CustomLabel4 As Component_Library.CustomLabel
    Friend WithEvents CustomLabel3 As Component_Library.CustomLabel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents imgDP As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents cmbDP As Component_Library.CustomComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents imgTodayReminder As System.Windows.Forms.PictureBox
    Friend WithEvents trvTodayReminder As System.Windows.Forms.TreeView
    Friend WithEvents lblReminder As Component_Library.CustomLabel
    Friend WithEvents cmbProfitability As Component_Library.CustomComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ChartProfitability As Dundas.Charting.WinControl.Chart
    Friend WithEvents CustomLabel1 As Component_Library.CustomLabel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents imgProfitability As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblNext As System.Windows.Forms.Label
    Friend WithEvents lblPreview As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
