<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sysInSanads
    Inherits clsForm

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
        Dim ListViewGroup45 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("برگه دریافت", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup46 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("برگه پرداخت", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup47 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("انتقال حساب اشخاص", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup48 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("وصول و واگذاري چک دريافتي", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup49 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("پرداخت چک هاي سررسيد شده", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup50 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("انتقال به حسابها", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup51 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("دفترچه قسط", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup52 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("پرداخت چک های مدت دار", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup53 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("فاکتور فروش کالا", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup54 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("مرجوع فروش کالا", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup55 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("فروش امانی کالا", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup56 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("پیش فاکتور", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup57 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("فاکتور خرید کالا", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup58 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("مرجوع خرید کالا", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup59 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("سفارش خرید کالا", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup60 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("انتقال کالا", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup61 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("حواله مصرف کالا", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup62 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("قبض برگشت کالا", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup63 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("تعدیل کسر کالا", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup64 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("رسید تولید", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup65 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("تعدیل اضافه کالا", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup66 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("سند حسابداری", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup67 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("برگه دریافت", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup68 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("برگه پرداخت", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup69 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("انتقال حساب اشخاص", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup70 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("وصول و واگذاري چک دريافتي", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup71 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("پرداخت چک هاي سررسيد شده", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup72 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("انتقال به حسابها", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup73 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("دفترچه قسط", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup74 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("پرداخت چک های مدت دار", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup75 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("فاکتور فروش کالا", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup76 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("مرجوع فروش کالا", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup77 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("فروش امانی کالا", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup78 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("فاکتور خرید کالا", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup79 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("مرجوع خرید کالا", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup80 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("قبض برگشت کالا", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup81 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("رسید انبار", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup82 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("حواله انبار", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup83 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup84 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("برگه دریافت", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup85 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("برگه پرداخت", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup86 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("انتقال حساب اشخاص", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup87 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("وصول و واگذاري چک دريافتي", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup88 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("پرداخت چک هاي سررسيد شده", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup89 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("انتقال به حسابها", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup90 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("دفترچه قسط", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup91 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("پرداخت چک های مدت دار", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup92 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("فاکتور فروش کالا", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup93 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("مرجوع فروش کالا", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup94 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("فروش امانی کالا", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup95 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("فاکتور خرید کالا", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup96 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("مرجوع خرید کالا", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup97 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("قبض برگشت کالا", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup98 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("رسید انبار", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup99 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("حواله انبار", System.Windows.Forms.HorizontalAlignment.Left)
        Me.lblTitle = New Component_Library.CustomLabel
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tlpInSanads = New System.Windows.Forms.TableLayoutPanel
        Me.lstPayment = New System.Windows.Forms.ListView
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.lstFactor = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.lstSanad = New System.Windows.Forms.ListView
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.tlpHaveNotSanad = New System.Windows.Forms.TableLayoutPanel
        Me.lstPayment2 = New System.Windows.Forms.ListView
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.lstFactor2 = New System.Windows.Forms.ListView
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.tlpMoghayerat = New System.Windows.Forms.TableLayoutPanel
        Me.lstMoshtari = New System.Windows.Forms.ListView
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader
        Me.lstPayment3 = New System.Windows.Forms.ListView
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.lstFactor3 = New System.Windows.Forms.ListView
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.tlpInSanads.SuspendLayout()
        Me.tlpHaveNotSanad.SuspendLayout()
        Me.tlpMoghayerat.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Color1 = System.Drawing.Color.Transparent
        Me.lblTitle.Color2 = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "tSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.ShadowWithLinearGradient
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.FloralWhite
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.Horizontal
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.SaddleBrown
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 83
        Me.lblTitle.Text = "بررسی توالی اسناد"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 582)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(812, 22)
        Me.StatusStrip1.TabIndex = 84
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tlpInSanads
        '
        Me.tlpInSanads.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpInSanads.ColumnCount = 3
        Me.tlpInSanads.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpInSanads.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 287.0!))
        Me.tlpInSanads.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpInSanads.Controls.Add(Me.lstPayment, 0, 0)
        Me.tlpInSanads.Controls.Add(Me.lstFactor, 0, 0)
        Me.tlpInSanads.Controls.Add(Me.lstSanad, 0, 0)
        Me.tlpInSanads.Location = New System.Drawing.Point(12, 45)
        Me.tlpInSanads.Name = "tlpInSanads"
        Me.tlpInSanads.RowCount = 1
        Me.tlpInSanads.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpInSanads.Size = New System.Drawing.Size(792, 515)
        Me.tlpInSanads.TabIndex = 85
        Me.tlpInSanads.Visible = False
        '
        'lstPayment
        '
        Me.lstPayment.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3})
        Me.lstPayment.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstPayment.FullRowSelect = True
        Me.lstPayment.GridLines = True
        ListViewGroup45.Header = "برگه دریافت"
        ListViewGroup45.Name = "1"
        ListViewGroup46.Header = "برگه پرداخت"
        ListViewGroup46.Name = "2"
        ListViewGroup47.Header = "انتقال حساب اشخاص"
        ListViewGroup47.Name = "3"
        ListViewGroup48.Header = "وصول و واگذاري چک دريافتي"
        ListViewGroup48.Name = "4"
        ListViewGroup49.Header = "پرداخت چک هاي سررسيد شده"
        ListViewGroup49.Name = "5"
        ListViewGroup50.Header = "انتقال به حسابها"
        ListViewGroup50.Name = "6"
        ListViewGroup51.Header = "دفترچه قسط"
        ListViewGroup51.Name = "7"
        ListViewGroup52.Header = "پرداخت چک های مدت دار"
        ListViewGroup52.Name = "8"
        Me.lstPayment.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup45, ListViewGroup46, ListViewGroup47, ListViewGroup48, ListViewGroup49, ListViewGroup50, ListViewGroup51, ListViewGroup52})
        Me.lstPayment.LabelWrap = False
        Me.lstPayment.Location = New System.Drawing.Point(3, 3)
        Me.lstPayment.Name = "lstPayment"
        Me.lstPayment.RightToLeftLayout = True
        Me.lstPayment.Size = New System.Drawing.Size(247, 509)
        Me.lstPayment.TabIndex = 88
        Me.lstPayment.UseCompatibleStateImageBehavior = False
        Me.lstPayment.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "شماره برگه"
        Me.ColumnHeader3.Width = 121
        '
        'lstFactor
        '
        Me.lstFactor.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lstFactor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstFactor.FullRowSelect = True
        Me.lstFactor.GridLines = True
        ListViewGroup53.Header = "فاکتور فروش کالا"
        ListViewGroup53.Name = "10"
        ListViewGroup54.Header = "مرجوع فروش کالا"
        ListViewGroup54.Name = "6"
        ListViewGroup55.Header = "فروش امانی کالا"
        ListViewGroup55.Name = "15"
        ListViewGroup56.Header = "پیش فاکتور"
        ListViewGroup56.Name = "20"
        ListViewGroup57.Header = "فاکتور خرید کالا"
        ListViewGroup57.Name = "1"
        ListViewGroup58.Header = "مرجوع خرید کالا"
        ListViewGroup58.Name = "14"
        ListViewGroup59.Header = "سفارش خرید کالا"
        ListViewGroup59.Name = "21"
        ListViewGroup60.Header = "انتقال کالا"
        ListViewGroup60.Name = "2"
        ListViewGroup61.Header = "حواله مصرف کالا"
        ListViewGroup61.Name = "13"
        ListViewGroup62.Header = "قبض برگشت کالا"
        ListViewGroup62.Name = "4"
        ListViewGroup63.Header = "تعدیل کسر کالا"
        ListViewGroup63.Name = "12"
        ListViewGroup64.Header = "رسید تولید"
        ListViewGroup64.Name = "5"
        ListViewGroup65.Header = "تعدیل اضافه کالا"
        ListViewGroup65.Name = "3"
        Me.lstFactor.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup53, ListViewGroup54, ListViewGroup55, ListViewGroup56, ListViewGroup57, ListViewGroup58, ListViewGroup59, ListViewGroup60, ListViewGroup61, ListViewGroup62, ListViewGroup63, ListViewGroup64, ListViewGroup65})
        Me.lstFactor.LabelWrap = False
        Me.lstFactor.Location = New System.Drawing.Point(256, 3)
        Me.lstFactor.Name = "lstFactor"
        Me.lstFactor.RightToLeftLayout = True
        Me.lstFactor.Size = New System.Drawing.Size(281, 509)
        Me.lstFactor.TabIndex = 87
        Me.lstFactor.UseCompatibleStateImageBehavior = False
        Me.lstFactor.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "شماره فاکتور"
        Me.ColumnHeader1.Width = 125
        '
        'lstSanad
        '
        Me.lstSanad.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5})
        Me.lstSanad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstSanad.FullRowSelect = True
        Me.lstSanad.GridLines = True
        ListViewGroup66.Header = "سند حسابداری"
        ListViewGroup66.Name = "ListViewGroup1"
        Me.lstSanad.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup66})
        Me.lstSanad.LabelWrap = False
        Me.lstSanad.Location = New System.Drawing.Point(543, 3)
        Me.lstSanad.Name = "lstSanad"
        Me.lstSanad.RightToLeftLayout = True
        Me.lstSanad.Size = New System.Drawing.Size(246, 509)
        Me.lstSanad.TabIndex = 86
        Me.lstSanad.UseCompatibleStateImageBehavior = False
        Me.lstSanad.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "شماره سند"
        Me.ColumnHeader5.Width = 107
        '
        'tlpHaveNotSanad
        '
        Me.tlpHaveNotSanad.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpHaveNotSanad.ColumnCount = 2
        Me.tlpHaveNotSanad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpHaveNotSanad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpHaveNotSanad.Controls.Add(Me.lstPayment2, 0, 0)
        Me.tlpHaveNotSanad.Controls.Add(Me.lstFactor2, 0, 0)
        Me.tlpHaveNotSanad.Location = New System.Drawing.Point(12, 45)
        Me.tlpHaveNotSanad.Name = "tlpHaveNotSanad"
        Me.tlpHaveNotSanad.RowCount = 1
        Me.tlpHaveNotSanad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpHaveNotSanad.Size = New System.Drawing.Size(792, 515)
        Me.tlpHaveNotSanad.TabIndex = 86
        Me.tlpHaveNotSanad.Visible = False
        '
        'lstPayment2
        '
        Me.lstPayment2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2})
        Me.lstPayment2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstPayment2.FullRowSelect = True
        Me.lstPayment2.GridLines = True
        ListViewGroup67.Header = "برگه دریافت"
        ListViewGroup67.Name = "1"
        ListViewGroup68.Header = "برگه پرداخت"
        ListViewGroup68.Name = "2"
        ListViewGroup69.Header = "انتقال حساب اشخاص"
        ListViewGroup69.Name = "3"
        ListViewGroup70.Header = "وصول و واگذاري چک دريافتي"
        ListViewGroup70.Name = "4"
        ListViewGroup71.Header = "پرداخت چک هاي سررسيد شده"
        ListViewGroup71.Name = "5"
        ListViewGroup72.Header = "انتقال به حسابها"
        ListViewGroup72.Name = "6"
        ListViewGroup73.Header = "دفترچه قسط"
        ListViewGroup73.Name = "7"
        ListViewGroup74.Header = "پرداخت چک های مدت دار"
        ListViewGroup74.Name = "8"
        Me.lstPayment2.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup67, ListViewGroup68, ListViewGroup69, ListViewGroup70, ListViewGroup71, ListViewGroup72, ListViewGroup73, ListViewGroup74})
        Me.lstPayment2.LabelWrap = False
        Me.lstPayment2.Location = New System.Drawing.Point(3, 3)
        Me.lstPayment2.Name = "lstPayment2"
        Me.lstPayment2.RightToLeftLayout = True
        Me.lstPayment2.Size = New System.Drawing.Size(390, 509)
        Me.lstPayment2.TabIndex = 88
        Me.lstPayment2.UseCompatibleStateImageBehavior = False
        Me.lstPayment2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "شماره برگه"
        Me.ColumnHeader2.Width = 121
        '
        'lstFactor2
        '
        Me.lstFactor2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4})
        Me.lstFactor2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstFactor2.FullRowSelect = True
        Me.lstFactor2.GridLines = True
        ListViewGroup75.Header = "فاکتور فروش کالا"
        ListViewGroup75.Name = "10"
        ListViewGroup76.Header = "مرجوع فروش کالا"
        ListViewGroup76.Name = "6"
        ListViewGroup77.Header = "فروش امانی کالا"
        ListViewGroup77.Name = "15"
        ListViewGroup78.Header = "فاکتور خرید کالا"
        ListViewGroup78.Name = "1"
        ListViewGroup79.Header = "مرجوع خرید کالا"
        ListViewGroup79.Name = "14"
        ListViewGroup80.Header = "قبض برگشت کالا"
        ListViewGroup80.Name = "4"
        ListViewGroup81.Header = "رسید انبار"
        ListViewGroup81.Name = "7"
        ListViewGroup82.Header = "حواله انبار"
        ListViewGroup82.Name = "16"
        Me.lstFactor2.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup75, ListViewGroup76, ListViewGroup77, ListViewGroup78, ListViewGroup79, ListViewGroup80, ListViewGroup81, ListViewGroup82})
        Me.lstFactor2.LabelWrap = False
        Me.lstFactor2.Location = New System.Drawing.Point(399, 3)
        Me.lstFactor2.Name = "lstFactor2"
        Me.lstFactor2.RightToLeftLayout = True
        Me.lstFactor2.Size = New System.Drawing.Size(390, 509)
        Me.lstFactor2.TabIndex = 87
        Me.lstFactor2.UseCompatibleStateImageBehavior = False
        Me.lstFactor2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "شماره فاکتور"
        Me.ColumnHeader4.Width = 125
        '
        'tlpMoghayerat
        '
        Me.tlpMoghayerat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpMoghayerat.ColumnCount = 3
        Me.tlpMoghayerat.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMoghayerat.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMoghayerat.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.tlpMoghayerat.Controls.Add(Me.lstMoshtari, 0, 0)
        Me.tlpMoghayerat.Controls.Add(Me.lstPayment3, 0, 0)
        Me.tlpMoghayerat.Controls.Add(Me.lstFactor3, 0, 0)
        Me.tlpMoghayerat.Location = New System.Drawing.Point(12, 45)
        Me.tlpMoghayerat.Name = "tlpMoghayerat"
        Me.tlpMoghayerat.RowCount = 1
        Me.tlpMoghayerat.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMoghayerat.Size = New System.Drawing.Size(792, 515)
        Me.tlpMoghayerat.TabIndex = 87
        Me.tlpMoghayerat.Visible = False
        '
        'lstMoshtari
        '
        Me.lstMoshtari.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader11, Me.ColumnHeader12})
        Me.lstMoshtari.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstMoshtari.FullRowSelect = True
        Me.lstMoshtari.GridLines = True
        ListViewGroup83.Header = ""
        ListViewGroup83.Name = "ListViewGroup1"
        Me.lstMoshtari.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup83})
        Me.lstMoshtari.LabelWrap = False
        Me.lstMoshtari.Location = New System.Drawing.Point(3, 3)
        Me.lstMoshtari.Name = "lstMoshtari"
        Me.lstMoshtari.RightToLeftLayout = True
        Me.lstMoshtari.Size = New System.Drawing.Size(470, 509)
        Me.lstMoshtari.TabIndex = 89
        Me.lstMoshtari.UseCompatibleStateImageBehavior = False
        Me.lstMoshtari.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "نام شخص"
        Me.ColumnHeader8.Width = 209
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "کد شخص"
        Me.ColumnHeader9.Width = 89
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "کد حسابداری"
        Me.ColumnHeader11.Width = 102
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "مانده"
        Me.ColumnHeader12.Width = 119
        '
        'lstPayment3
        '
        Me.lstPayment3.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6})
        Me.lstPayment3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstPayment3.FullRowSelect = True
        Me.lstPayment3.GridLines = True
        ListViewGroup84.Header = "برگه دریافت"
        ListViewGroup84.Name = "1"
        ListViewGroup85.Header = "برگه پرداخت"
        ListViewGroup85.Name = "2"
        ListViewGroup86.Header = "انتقال حساب اشخاص"
        ListViewGroup86.Name = "3"
        ListViewGroup87.Header = "وصول و واگذاري چک دريافتي"
        ListViewGroup87.Name = "4"
        ListViewGroup88.Header = "پرداخت چک هاي سررسيد شده"
        ListViewGroup88.Name = "5"
        ListViewGroup89.Header = "انتقال به حسابها"
        ListViewGroup89.Name = "6"
        ListViewGroup90.Header = "دفترچه قسط"
        ListViewGroup90.Name = "7"
        ListViewGroup91.Header = "پرداخت چک های مدت دار"
        ListViewGroup91.Name = "8"
        Me.lstPayment3.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup84, ListViewGroup85, ListViewGroup86, ListViewGroup87, ListViewGroup88, ListViewGroup89, ListViewGroup90, ListViewGroup91})
        Me.lstPayment3.LabelWrap = False
        Me.lstPayment3.Location = New System.Drawing.Point(479, 3)
        Me.lstPayment3.Name = "lstPayment3"
        Me.lstPayment3.RightToLeftLayout = True
        Me.lstPayment3.Size = New System.Drawing.Size(152, 509)
        Me.lstPayment3.TabIndex = 88
        Me.lstPayment3.UseCompatibleStateImageBehavior = False
        Me.lstPayment3.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "شماره برگه"
        Me.ColumnHeader6.Width = 121
        '
        'lstFactor3
        '
        Me.lstFactor3.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7})
        Me.lstFactor3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstFactor3.FullRowSelect = True
        Me.lstFactor3.GridLines = True
        ListViewGroup92.Header = "فاکتور فروش کالا"
        ListViewGroup92.Name = "10"
        ListViewGroup93.Header = "مرجوع فروش کالا"
        ListViewGroup93.Name = "6"
        ListViewGroup94.Header = "فروش امانی کالا"
        ListViewGroup94.Name = "15"
        ListViewGroup95.Header = "فاکتور خرید کالا"
        ListViewGroup95.Name = "1"
        ListViewGroup96.Header = "مرجوع خرید کالا"
        ListViewGroup96.Name = "14"
        ListViewGroup97.Header = "قبض برگشت کالا"
        ListViewGroup97.Name = "4"
        ListViewGroup98.Header = "رسید انبار"
        ListViewGroup98.Name = "7"
        ListViewGroup99.Header = "حواله انبار"
        ListViewGroup99.Name = "16"
        Me.lstFactor3.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup92, ListViewGroup93, ListViewGroup94, ListViewGroup95, ListViewGroup96, ListViewGroup97, ListViewGroup98, ListViewGroup99})
        Me.lstFactor3.LabelWrap = False
        Me.lstFactor3.Location = New System.Drawing.Point(637, 3)
        Me.lstFactor3.Name = "lstFactor3"
        Me.lstFactor3.RightToLeftLayout = True
        Me.lstFactor3.Size = New System.Drawing.Size(152, 509)
        Me.lstFactor3.TabIndex = 87
        Me.lstFactor3.UseCompatibleStateImageBehavior = False
        Me.lstFactor3.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "شماره فاکتور"
        Me.ColumnHeader7.Width = 125
        '
        'sysInSanads
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(812, 604)
        Me.Controls.Add(Me.tlpMoghayerat)
        Me.Controls.Add(Me.tlpHaveNotSanad)
        Me.Controls.Add(Me.tlpInSanads)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.lblTitle)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.KeyPreview = True
        Me.Name = "sysInSanads"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "بررسی توالی اسناد"
        Me.tlpInSanads.ResumeLayout(False)
        Me.tlpHaveNotSanad.ResumeLayout(False)
        Me.tlpMoghayerat.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tlpInSanads As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lstPayment As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lstFactor As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lstSanad As System.Windows.Forms.ListView
    Friend WithEvents tlpHaveNotSanad As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lstPayment2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lstFactor2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents tlpMoghayerat As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lstPayment3 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lstFactor3 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lstMoshtari As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
End Class
