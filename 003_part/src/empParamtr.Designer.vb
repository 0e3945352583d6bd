<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class empParamtr
    Inherits حقوق_و_دستمزد.clsForm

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
        Me.grd = New Component_Library.DataGridControl()
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl()
        Me.colCode = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colName = New Component_Library.DataGridRowSelectedColumnControl()
        Me.DataGridTableStyleControl2 = New Component_Library.DataGridTableStyleControl()
        Me.colVal = New Component_Library.DataGridRowSelectedColumnControl()
        Me.stylMarkz = New Component_Library.DataGridTableStyleControl()
        Me.colNo = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colShobe = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colNameKar = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colAddress = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colNameM = New Component_Library.DataGridRowSelectedColumnControl()
        Me.stylEstekhdam = New Component_Library.DataGridTableStyleControl()
        Me.colMinHogh = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colKarFarma = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colBimeh = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colKolKar = New Component_Library.DataGridRowSelectedColumnControl()
        Me.stylMoavghe = New Component_Library.DataGridTableStyleControl()
        Me.colYear = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colMon = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colPCode = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colPName = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colKarkrd = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colEzafkar = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colShabKar = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colNobatKar = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colDrsadNobat = New Component_Library.DataGridRowSelectedColumnControl()
        Me.stylMamoriat = New Component_Library.DataGridTableStyleControl()
        Me.colBimehM = New Component_Library.DataGridBoolColumnControl()
        Me.colMaliyat = New Component_Library.DataGridBoolColumnControl()
        Me.stylMorkhsy = New Component_Library.DataGridTableStyleControl()
        Me.colZribKsrKar = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colZribJrime = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colSghfSal = New Component_Library.DataGridRowSelectedColumnControl()
        Me.stylEnfsal = New Component_Library.DataGridTableStyleControl()
        Me.btnEdit = New Component_Library.MaskButton()
        Me.btnDelete = New Component_Library.MaskButton()
        Me.btnAdd = New Component_Library.MaskButton()
        Me.lblTitle = New Component_Library.CustomLabel()
        Me.btnDelEnfsal = New Component_Library.MaskButton()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grd
        '
        Me.grd.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grd.BackColor = System.Drawing.Color.OldLace
        Me.grd.BackgroundColor = System.Drawing.Color.LightGray
        Me.grd.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.grd.CaptionForeColor = System.Drawing.Color.White
        Me.grd.ColumnResize = 1
        Me.grd.DataMember = ""
        Me.grd.FlatMode = True
        Me.grd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grd.GridLineColor = System.Drawing.Color.Tan
        Me.grd.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grd.HeaderForeColor = System.Drawing.Color.White
        Me.grd.LinkColor = System.Drawing.Color.Navy
        Me.grd.Location = New System.Drawing.Point(9, 44)
        Me.grd.MoveWithEnter = False
        Me.grd.Name = "grd"
        Me.grd.ReadOnly = True
        Me.grd.RowHeaderWidth = 16
        Me.grd.SchemeColor = Component_Library.DataGridControl.Scheme.قهوه_اي
        Me.grd.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grd.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grd.SetColumnSize = 0
        Me.grd.Size = New System.Drawing.Size(640, 311)
        Me.grd.TabIndex = 0
        Me.grd.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1, Me.DataGridTableStyleControl2, Me.stylMarkz, Me.stylEstekhdam, Me.stylMoavghe, Me.stylMamoriat, Me.stylMorkhsy, Me.stylEnfsal})
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AllowSorting = False
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.DataGridTableStyleControl1.DataGrid = Me.grd
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(13, Byte), Integer))
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colCode, Me.colName})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Tan
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.White
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Violett
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colCode
        '
        Me.colCode.Format = ""
        Me.colCode.FormatInfo = Nothing
        Me.colCode.HeaderText = "کد"
        Me.colCode.MappingName = "Code"
        Me.colCode.NullText = ""
        Me.colCode.Width = 76
        '
        'colName
        '
        Me.colName.Format = ""
        Me.colName.FormatInfo = Nothing
        Me.colName.HeaderText = "عنوان"
        Me.colName.MappingName = "Name"
        Me.colName.NullText = ""
        Me.colName.Width = 75
        '
        'DataGridTableStyleControl2
        '
        Me.DataGridTableStyleControl2.AllowSorting = False
        Me.DataGridTableStyleControl2.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DataGridTableStyleControl2.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.DataGridTableStyleControl2.DataGrid = Me.grd
        Me.DataGridTableStyleControl2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(13, Byte), Integer))
        Me.DataGridTableStyleControl2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colCode, Me.colName, Me.colVal})
        Me.DataGridTableStyleControl2.GridLineColor = System.Drawing.Color.Tan
        Me.DataGridTableStyleControl2.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.DataGridTableStyleControl2.HeaderForeColor = System.Drawing.Color.White
        Me.DataGridTableStyleControl2.RowHeaderWidth = 16
        Me.DataGridTableStyleControl2.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Violett
        Me.DataGridTableStyleControl2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.DataGridTableStyleControl2.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colVal
        '
        Me.colVal.Format = ""
        Me.colVal.FormatInfo = Nothing
        Me.colVal.MappingName = "Mam_Mab"
        Me.colVal.NullText = ""
        Me.colVal.Width = 120
        '
        'stylMarkz
        '
        Me.stylMarkz.AllowSorting = False
        Me.stylMarkz.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.stylMarkz.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.stylMarkz.DataGrid = Me.grd
        Me.stylMarkz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(13, Byte), Integer))
        Me.stylMarkz.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colCode, Me.colName, Me.colNo, Me.colShobe, Me.colNameKar, Me.colAddress, Me.colNameM})
        Me.stylMarkz.GridLineColor = System.Drawing.Color.Tan
        Me.stylMarkz.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.stylMarkz.HeaderForeColor = System.Drawing.Color.White
        Me.stylMarkz.RowHeaderWidth = 16
        Me.stylMarkz.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Violett
        Me.stylMarkz.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.stylMarkz.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colNo
        '
        Me.colNo.Format = ""
        Me.colNo.FormatInfo = Nothing
        Me.colNo.HeaderText = "شماره کارگاه"
        Me.colNo.MappingName = "Mar_No"
        Me.colNo.NullText = ""
        Me.colNo.Width = 75
        '
        'colShobe
        '
        Me.colShobe.Format = ""
        Me.colShobe.FormatInfo = Nothing
        Me.colShobe.HeaderText = "نام شعبه تأمین اجتماعی"
        Me.colShobe.MappingName = "Mar_Shobe"
        Me.colShobe.NullText = ""
        Me.colShobe.Width = 75
        '
        'colNameKar
        '
        Me.colNameKar.Format = ""
        Me.colNameKar.FormatInfo = Nothing
        Me.colNameKar.HeaderText = "نام کارفرما"
        Me.colNameKar.MappingName = "Mar_NameKar"
        Me.colNameKar.NullText = ""
        Me.colNameKar.Width = 75
        '
        'colAddress
        '
        Me.colAddress.Format = ""
        Me.colAddress.FormatInfo = Nothing
        Me.colAddress.HeaderText = "آدرس کارگاه"
        Me.colAddress.MappingName = "Mar_Address"
        Me.colAddress.NullText = ""
        Me.colAddress.Width = 75
        '
        'colNameM
        '
        Me.colNameM.Format = ""
        Me.colNameM.FormatInfo = Nothing
        Me.colNameM.HeaderText = "نام مؤسسه"
        Me.colNameM.MappingName = "Mar_NameM"
        Me.colNameM.NullText = ""
        Me.colNameM.Width = 75
        '
        'stylEstekhdam
        '
        Me.stylEstekhdam.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.stylEstekhdam.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.stylEstekhdam.DataGrid = Me.grd
        Me.stylEstekhdam.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(13, Byte), Integer))
        Me.stylEstekhdam.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colCode, Me.colName, Me.colMinHogh, Me.colKarFarma, Me.colBimeh, Me.colKolKar})
        Me.stylEstekhdam.GridLineColor = System.Drawing.Color.Tan
        Me.stylEstekhdam.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.stylEstekhdam.HeaderForeColor = System.Drawing.Color.White
        Me.stylEstekhdam.RowHeaderWidth = 16
        Me.stylEstekhdam.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Violett
        Me.stylEstekhdam.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.stylEstekhdam.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colMinHogh
        '
        Me.colMinHogh.Format = "###,###.###"
        Me.colMinHogh.FormatInfo = Nothing
        Me.colMinHogh.HeaderText = "مبلغ حداقل حقوق روزانه"
        Me.colMinHogh.MappingName = "Es_MinHogh"
        Me.colMinHogh.NullText = ""
        Me.colMinHogh.Width = 75
        '
        'colKarFarma
        '
        Me.colKarFarma.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.colKarFarma.Format = ""
        Me.colKarFarma.FormatInfo = Nothing
        Me.colKarFarma.HeaderText = "درصد بیمه سهم کارفرما"
        Me.colKarFarma.MappingName = "Es_KarFarma"
        Me.colKarFarma.NullText = ""
        Me.colKarFarma.Width = 75
        '
        'colBimeh
        '
        Me.colBimeh.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.colBimeh.Format = ""
        Me.colBimeh.FormatInfo = Nothing
        Me.colBimeh.HeaderText = "درصد پرداخت بیمه"
        Me.colBimeh.MappingName = "Es_Bimeh"
        Me.colBimeh.NullText = ""
        Me.colBimeh.Width = 75
        '
        'colKolKar
        '
        Me.colKolKar.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.colKolKar.Format = ""
        Me.colKolKar.FormatInfo = Nothing
        Me.colKolKar.HeaderText = "کل ساعت کارکرد ماهانه"
        Me.colKolKar.MappingName = "ES_KolKR"
        Me.colKolKar.NullText = ""
        Me.colKolKar.Width = 75
        '
        'stylMoavghe
        '
        Me.stylMoavghe.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.stylMoavghe.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.stylMoavghe.DataGrid = Me.grd
        Me.stylMoavghe.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(13, Byte), Integer))
        Me.stylMoavghe.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colYear, Me.colMon, Me.colPCode, Me.colPName, Me.colKarkrd, Me.colEzafkar, Me.colShabKar, Me.colNobatKar, Me.colDrsadNobat})
        Me.stylMoavghe.GridLineColor = System.Drawing.Color.Tan
        Me.stylMoavghe.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.stylMoavghe.HeaderForeColor = System.Drawing.Color.White
        Me.stylMoavghe.RowHeaderWidth = 16
        Me.stylMoavghe.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Violett
        Me.stylMoavghe.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.stylMoavghe.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colYear
        '
        Me.colYear.Format = ""
        Me.colYear.FormatInfo = Nothing
        Me.colYear.HeaderText = "سال"
        Me.colYear.MappingName = "Mo_Year"
        Me.colYear.Width = 40
        '
        'colMon
        '
        Me.colMon.Format = ""
        Me.colMon.FormatInfo = Nothing
        Me.colMon.HeaderText = "ماه"
        Me.colMon.MappingName = "Mo_Mon"
        Me.colMon.Width = 40
        '
        'colPCode
        '
        Me.colPCode.Format = ""
        Me.colPCode.FormatInfo = Nothing
        Me.colPCode.HeaderText = "کد پرسنل"
        Me.colPCode.MappingName = "P_Code"
        Me.colPCode.NullText = ""
        Me.colPCode.Width = 75
        '
        'colPName
        '
        Me.colPName.Format = ""
        Me.colPName.FormatInfo = Nothing
        Me.colPName.HeaderText = "نام خانوادگی و نام"
        Me.colPName.MappingName = "PName"
        Me.colPName.Width = 75
        '
        'colKarkrd
        '
        Me.colKarkrd.Format = ""
        Me.colKarkrd.FormatInfo = Nothing
        Me.colKarkrd.HeaderText = "کارکرد"
        Me.colKarkrd.MappingName = "Mo_Karkrd"
        Me.colKarkrd.NullText = "0"
        Me.colKarkrd.Width = 75
        '
        'colEzafkar
        '
        Me.colEzafkar.Format = ""
        Me.colEzafkar.FormatInfo = Nothing
        Me.colEzafkar.HeaderText = "اضافه کاری"
        Me.colEzafkar.MappingName = "Mo_Ezafkar"
        Me.colEzafkar.NullText = "0"
        Me.colEzafkar.Width = 75
        '
        'colShabKar
        '
        Me.colShabKar.Format = ""
        Me.colShabKar.FormatInfo = Nothing
        Me.colShabKar.HeaderText = "شب کاری"
        Me.colShabKar.MappingName = "Mo_ShabKar"
        Me.colShabKar.NullText = "0"
        Me.colShabKar.Width = 75
        '
        'colNobatKar
        '
        Me.colNobatKar.Format = ""
        Me.colNobatKar.FormatInfo = Nothing
        Me.colNobatKar.HeaderText = "نوبت کاری"
        Me.colNobatKar.MappingName = "Mo_NobatKar"
        Me.colNobatKar.NullText = "0"
        Me.colNobatKar.Width = 75
        '
        'colDrsadNobat
        '
        Me.colDrsadNobat.Format = ""
        Me.colDrsadNobat.FormatInfo = Nothing
        Me.colDrsadNobat.HeaderText = "درصد نوبت کاری"
        Me.colDrsadNobat.MappingName = "Mo_DrsadNobat"
        Me.colDrsadNobat.NullText = "0"
        Me.colDrsadNobat.Width = 75
        '
        'stylMamoriat
        '
        Me.stylMamoriat.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.stylMamoriat.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.stylMamoriat.DataGrid = Me.grd
        Me.stylMamoriat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(13, Byte), Integer))
        Me.stylMamoriat.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colCode, Me.colName, Me.colVal, Me.colBimehM, Me.colMaliyat})
        Me.stylMamoriat.GridLineColor = System.Drawing.Color.Tan
        Me.stylMamoriat.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.stylMamoriat.HeaderForeColor = System.Drawing.Color.White
        Me.stylMamoriat.RowHeaderWidth = 16
        Me.stylMamoriat.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.قهوه_اي
        Me.stylMamoriat.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.stylMamoriat.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colBimehM
        '
        Me.colBimehM.HeaderText = "مشمول بیمه"
        Me.colBimehM.MappingName = "Mam_Bimeh"
        Me.colBimehM.Width = 75
        '
        'colMaliyat
        '
        Me.colMaliyat.HeaderText = "مشمول مالیات"
        Me.colMaliyat.MappingName = "Mam_Maliyat"
        Me.colMaliyat.Width = 75
        '
        'stylMorkhsy
        '
        Me.stylMorkhsy.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.stylMorkhsy.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.stylMorkhsy.DataGrid = Me.grd
        Me.stylMorkhsy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(13, Byte), Integer))
        Me.stylMorkhsy.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colCode, Me.colName, Me.colZribKsrKar, Me.colZribJrime, Me.colSghfSal})
        Me.stylMorkhsy.GridLineColor = System.Drawing.Color.Tan
        Me.stylMorkhsy.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.stylMorkhsy.HeaderForeColor = System.Drawing.Color.White
        Me.stylMorkhsy.RowHeaderWidth = 16
        Me.stylMorkhsy.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.قهوه_اي
        Me.stylMorkhsy.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.stylMorkhsy.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colZribKsrKar
        '
        Me.colZribKsrKar.Format = ""
        Me.colZribKsrKar.FormatInfo = Nothing
        Me.colZribKsrKar.HeaderText = "ضریب کسر کار"
        Me.colZribKsrKar.MappingName = "Mor_ZribKsrKar"
        Me.colZribKsrKar.NullText = ""
        Me.colZribKsrKar.Width = 120
        '
        'colZribJrime
        '
        Me.colZribJrime.Format = ""
        Me.colZribJrime.FormatInfo = Nothing
        Me.colZribJrime.HeaderText = "ضریب جریمه"
        Me.colZribJrime.MappingName = "Mor_ZribJrime"
        Me.colZribJrime.NullText = ""
        Me.colZribJrime.Width = 120
        '
        'colSghfSal
        '
        Me.colSghfSal.Format = "###,###.###"
        Me.colSghfSal.FormatInfo = Nothing
        Me.colSghfSal.HeaderText = "سقف مجاز سالانه"
        Me.colSghfSal.MappingName = "Mor_SghfSal"
        Me.colSghfSal.NullText = ""
        Me.colSghfSal.Width = 120
        '
        'stylEnfsal
        '
        Me.stylEnfsal.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.stylEnfsal.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.stylEnfsal.DataGrid = Me.grd
        Me.stylEnfsal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(13, Byte), Integer))
        Me.stylEnfsal.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colCode, Me.colName})
        Me.stylEnfsal.GridLineColor = System.Drawing.Color.Tan
        Me.stylEnfsal.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.stylEnfsal.HeaderForeColor = System.Drawing.Color.White
        Me.stylEnfsal.RowHeaderWidth = 16
        Me.stylEnfsal.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Violett
        Me.stylEnfsal.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.stylEnfsal.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.AutoSize = True
        Me.btnEdit.BackColor = System.Drawing.Color.Salmon
        Me.btnEdit.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.btnEdit.Location = New System.Drawing.Point(394, 366)
        Me.btnEdit.MaskType = Component_Library.MaskButton.Type.Edit
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnEdit.SchemeColor = Component_Library.MaskButton.Scheme.قهوه_اي
        Me.btnEdit.Size = New System.Drawing.Size(131, 24)
        Me.btnEdit.TabIndex = 2
        Me.btnEdit.Text = "ويرايش: Ctrl_Enter"
        Me.btnEdit.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.AutoSize = True
        Me.btnDelete.BackColor = System.Drawing.Color.Salmon
        Me.btnDelete.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.btnDelete.Location = New System.Drawing.Point(249, 366)
        Me.btnDelete.MaskType = Component_Library.MaskButton.Type.Delete
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelete.SchemeColor = Component_Library.MaskButton.Scheme.قهوه_اي
        Me.btnDelete.Size = New System.Drawing.Size(124, 24)
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.Text = "حذف: Ctrl+Delete"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.AutoSize = True
        Me.btnAdd.BackColor = System.Drawing.Color.Salmon
        Me.btnAdd.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.btnAdd.Location = New System.Drawing.Point(538, 366)
        Me.btnAdd.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnAdd.SchemeColor = Component_Library.MaskButton.Scheme.قهوه_اي
        Me.btnAdd.Size = New System.Drawing.Size(111, 24)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "اضافه: Insert"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'lblTitle
        '
        Me.lblTitle.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.lblTitle.Color2 = System.Drawing.Color.Olive
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "tSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.Carved
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.OldLace
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.BackwardDiagonal
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.Black
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 72
        Me.lblTitle.Text = "برگه شماره 1"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'btnDelEnfsal
        '
        Me.btnDelEnfsal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelEnfsal.AutoSize = True
        Me.btnDelEnfsal.BackColor = System.Drawing.Color.Salmon
        Me.btnDelEnfsal.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.btnDelEnfsal.Location = New System.Drawing.Point(394, 366)
        Me.btnDelEnfsal.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnDelEnfsal.Name = "btnDelEnfsal"
        Me.btnDelEnfsal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelEnfsal.SchemeColor = Component_Library.MaskButton.Scheme.قهوه_اي
        Me.btnDelEnfsal.Size = New System.Drawing.Size(131, 24)
        Me.btnDelEnfsal.TabIndex = 74
        Me.btnDelEnfsal.Text = "برگشت از انفصال"
        Me.btnDelEnfsal.UseVisualStyleBackColor = False
        Me.btnDelEnfsal.Visible = False
        '
        'empParamtr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(656, 402)
        Me.Controls.Add(Me.btnDelEnfsal)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.grd)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(539, 436)
        Me.Name = "empParamtr"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "empParamtr"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grd As Component_Library.DataGridControl
    Friend WithEvents btnEdit As Component_Library.MaskButton
    Friend WithEvents btnDelete As Component_Library.MaskButton
    Friend WithEvents btnAdd As Component_Library.MaskButton
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colCode As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents DataGridTableStyleControl2 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colVal As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents stylMarkz As Component_Library.DataGridTableStyleControl
    Friend WithEvents colNo As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colShobe As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colNameKar As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colAddress As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colNameM As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents stylEstekhdam As Component_Library.DataGridTableStyleControl
    Friend WithEvents colMinHogh As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colKarFarma As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colBimeh As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colKolKar As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents stylMoavghe As Component_Library.DataGridTableStyleControl
    Friend WithEvents colPCode As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colPName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colYear As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colMon As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colKarkrd As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colEzafkar As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colNobatKar As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colDrsadNobat As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colShabKar As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents stylMamoriat As Component_Library.DataGridTableStyleControl
    Friend WithEvents colBimehM As Component_Library.DataGridBoolColumnControl
    Friend WithEvents colMaliyat As Component_Library.DataGridBoolColumnControl
    Friend WithEvents stylMorkhsy As Component_Library.DataGridTableStyleControl
    Friend WithEvents colZribKsrKar As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colZribJrime As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colSghfSal As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents stylEnfsal As Component_Library.DataGridTableStyleControl
    Friend WithEvents btnDelEnfsal As Component_Library.MaskButton
End Class
