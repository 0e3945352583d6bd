<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cbnCheckStatus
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
        Me.components = New System.ComponentModel.Container
        Me.grd = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.colBNo = New Component_Library.DataGridRowSelectedColumnControl
        Me.colBName = New Component_Library.DataGridRowSelectedColumnControl
        Me.colDate = New Component_Library.DataGridRowSelectedColumnControl
        Me.colCheck = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMab = New Component_Library.DataGridRowSelectedColumnControl
        Me.colStatus = New Component_Library.DataGridRowSelectedColumnControl
        Me.colDateV = New Component_Library.DataGridRowSelectedColumnControl
        Me.colBnkShobe = New Component_Library.DataGridRowSelectedColumnControl
        Me.colSanad = New Component_Library.DataGridRowSelectedColumnControl
        Me.colName = New Component_Library.DataGridRowSelectedColumnControl
        Me.cmdEditHdr = New System.Data.SqlClient.SqlCommand
        Me.cmdSetEditPayment = New System.Data.SqlClient.SqlCommand
        Me.cmdDelPayment = New System.Data.SqlClient.SqlCommand
        Me.cmdInsHdr = New System.Data.SqlClient.SqlCommand
        Me.cmdDelITM = New System.Data.SqlClient.SqlCommand
        Me.lblTitle = New Component_Library.CustomLabel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.lbl21 = New System.Windows.Forms.Label
        Me.lbl02 = New System.Windows.Forms.Label
        Me.lbl11 = New System.Windows.Forms.Label
        Me.lbl12 = New System.Windows.Forms.Label
        Me.lbl01 = New System.Windows.Forms.Label
        Me.lbl22 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lbl91 = New System.Windows.Forms.Label
        Me.lbl31 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lbl92 = New System.Windows.Forms.Label
        Me.lbl32 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lbl42 = New System.Windows.Forms.Label
        Me.lbl82 = New System.Windows.Forms.Label
        Me.lbl72 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.lbl81 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lbl71 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lbl62 = New System.Windows.Forms.Label
        Me.lbl41 = New System.Windows.Forms.Label
        Me.lbl52 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lbl61 = New System.Windows.Forms.Label
        Me.lbl51 = New System.Windows.Forms.Label
        Me.btnChangeStatus = New Component_Library.MaskButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblSum = New System.Windows.Forms.Label
        Me.lblCount = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.cmbKindC = New Component_Library.CustomComboBox
        Me.txtAcc2 = New Component_Library.PopupComboBox
        Me.txtAccName2 = New System.Windows.Forms.Label
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.lblAcc2 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblKindC = New System.Windows.Forms.Label
        Me.txtNoJary = New Component_Library.MaskTextBox
        Me.txtAcc1 = New Component_Library.PopupComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtAccName1 = New System.Windows.Forms.Label
        Me.txtMab = New Component_Library.MaskTextBox
        Me.lblAcc1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtCheck = New Component_Library.MaskTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbMab = New Component_Library.CustomComboBox
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.chkAvalDore = New System.Windows.Forms.CheckBox
        Me.chkPrsnCheck = New System.Windows.Forms.CheckBox
        Me.grpTitle = New System.Windows.Forms.GroupBox
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.grpTitle.SuspendLayout()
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
        Me.grd.CaptionBackColor = System.Drawing.Color.OldLace
        Me.grd.CaptionForeColor = System.Drawing.Color.SaddleBrown
        Me.grd.ColumnResize = -1
        Me.grd.DataMember = ""
        Me.grd.FlatMode = True
        Me.grd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grd.GridLineColor = System.Drawing.Color.Tan
        Me.grd.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grd.HeaderForeColor = System.Drawing.Color.White
        Me.grd.LinkColor = System.Drawing.Color.Navy
        Me.grd.Location = New System.Drawing.Point(8, 169)
        Me.grd.MoveWithEnter = True
        Me.grd.Name = "grd"
        Me.grd.ReadOnly = True
        Me.grd.RowHeaderWidth = 16
        Me.grd.SchemeColor = Component_Library.DataGridControl.Scheme.Default
        Me.grd.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grd.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grd.SetColumnSize = 0
        Me.grd.Size = New System.Drawing.Size(754, 149)
        Me.grd.TabIndex = 1
        Me.grd.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        Me.grd.Tip = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.OldLace
        Me.DataGridTableStyleControl1.DataGrid = Me.grd
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colBNo, Me.colBName, Me.colDate, Me.colCheck, Me.colMab, Me.colStatus, Me.colDateV, Me.colBnkShobe, Me.colSanad, Me.colName})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Default
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.RosyBrown
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colBNo
        '
        Me.colBNo.Format = ""
        Me.colBNo.FormatInfo = Nothing
        Me.colBNo.HeaderText = "برگه"
        Me.colBNo.MappingName = "P2_No"
        Me.colBNo.NullText = ""
        Me.colBNo.Width = 33
        '
        'colBName
        '
        Me.colBName.Format = ""
        Me.colBName.FormatInfo = Nothing
        Me.colBName.HeaderText = "نوع برگه"
        Me.colBName.MappingName = "BName"
        Me.colBName.NullText = ""
        Me.colBName.Width = 83
        '
        'colDate
        '
        Me.colDate.Format = ""
        Me.colDate.FormatInfo = Nothing
        Me.colDate.HeaderText = "تاریخ چک"
        Me.colDate.MappingName = "C_DateC"
        Me.colDate.NullText = ""
        Me.colDate.Width = 60
        '
        'colCheck
        '
        Me.colCheck.Format = ""
        Me.colCheck.FormatInfo = Nothing
        Me.colCheck.HeaderText = "شماره چک"
        Me.colCheck.MappingName = "C_Check"
        Me.colCheck.NullText = ""
        Me.colCheck.Width = 105
        '
        'colMab
        '
        Me.colMab.Format = "###,###.###"
        Me.colMab.FormatInfo = Nothing
        Me.colMab.HeaderText = "مبلغ"
        Me.colMab.MappingName = "Mab"
        Me.colMab.NullText = ""
        Me.colMab.Width = 78
        '
        'colStatus
        '
        Me.colStatus.Format = ""
        Me.colStatus.FormatInfo = Nothing
        Me.colStatus.HeaderText = "وضعیت چک"
        Me.colStatus.MappingName = "C_KindName"
        Me.colStatus.NullText = ""
        Me.colStatus.Width = 81
        '
        'colDateV
        '
        Me.colDateV.Format = ""
        Me.colDateV.FormatInfo = Nothing
        Me.colDateV.HeaderText = "تاریخ وصول"
        Me.colDateV.MappingName = "C_DateV"
        Me.colDateV.NullText = "____/__/__"
        Me.colDateV.Width = 53
        '
        'colBnkShobe
        '
        Me.colBnkShobe.Format = ""
        Me.colBnkShobe.FormatInfo = Nothing
        Me.colBnkShobe.HeaderText = "نام بانک و شعبه"
        Me.colBnkShobe.MappingName = "C_BnkShobe"
        Me.colBnkShobe.NullText = ""
        Me.colBnkShobe.Width = 78
        '
        'colSanad
        '
        Me.colSanad.Format = ""
        Me.colSanad.FormatInfo = Nothing
        Me.colSanad.HeaderText = "حسابداری"
        Me.colSanad.MappingName = "C_Sanad"
        Me.colSanad.NullText = ""
        Me.colSanad.Width = 53
        '
        'colName
        '
        Me.colName.Format = ""
        Me.colName.FormatInfo = Nothing
        Me.colName.HeaderText = "نام شخص"
        Me.colName.MappingName = "Name"
        Me.colName.NullText = ""
        Me.colName.Width = 123
        '
        'cmdEditHdr
        '
        Me.cmdEditHdr.CommandText = "cbn_EditPaymentCheck"
        Me.cmdEditHdr.CommandType = System.Data.CommandType.StoredProcedure
        Me.cmdEditHdr.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@P_No", System.Data.SqlDbType.BigInt, 4), New System.Data.SqlClient.SqlParameter("@Date", System.Data.SqlDbType.VarChar, 10), New System.Data.SqlClient.SqlParameter("@User", System.Data.SqlDbType.Int), New System.Data.SqlClient.SqlParameter("@Kind", System.Data.SqlDbType.TinyInt), New System.Data.SqlClient.SqlParameter("@Acc1", System.Data.SqlDbType.VarChar), New System.Data.SqlClient.SqlParameter("@Acc2", System.Data.SqlDbType.VarChar)})
        '
        'cmdSetEditPayment
        '
        Me.cmdSetEditPayment.CommandText = "cbn_SetEditPayment"
        Me.cmdSetEditPayment.CommandType = System.Data.CommandType.StoredProcedure
        Me.cmdSetEditPayment.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@P_No", System.Data.SqlDbType.BigInt, 4), New System.Data.SqlClient.SqlParameter("@P_Kind", System.Data.SqlDbType.TinyInt), New System.Data.SqlClient.SqlParameter("@P_User", System.Data.SqlDbType.Int, 4)})
        '
        'cmdDelPayment
        '
        Me.cmdDelPayment.CommandText = "[cbn_DelPayment]"
        Me.cmdDelPayment.CommandType = System.Data.CommandType.StoredProcedure
        Me.cmdDelPayment.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@P_No", System.Data.SqlDbType.BigInt, 4), New System.Data.SqlClient.SqlParameter("@Kind", System.Data.SqlDbType.TinyInt)})
        '
        'cmdInsHdr
        '
        Me.cmdInsHdr.CommandText = "cbn_Ins2PaymentCheck"
        Me.cmdInsHdr.CommandType = System.Data.CommandType.StoredProcedure
        Me.cmdInsHdr.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@P_No", System.Data.SqlDbType.BigInt, 4), New System.Data.SqlClient.SqlParameter("@Date", System.Data.SqlDbType.VarChar, 10), New System.Data.SqlClient.SqlParameter("@Markz", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@User", System.Data.SqlDbType.Int), New System.Data.SqlClient.SqlParameter("@Kind", System.Data.SqlDbType.TinyInt), New System.Data.SqlClient.SqlParameter("@Acc1", System.Data.SqlDbType.VarChar), New System.Data.SqlClient.SqlParameter("@Acc2", System.Data.SqlDbType.VarChar)})
        '
        'cmdDelITM
        '
        Me.cmdDelITM.CommandText = "cbn_DelPaymentITM"
        Me.cmdDelITM.CommandType = System.Data.CommandType.StoredProcedure
        Me.cmdDelITM.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@P_No", System.Data.SqlDbType.Int), New System.Data.SqlClient.SqlParameter("@P_Kind", System.Data.SqlDbType.TinyInt)})
        '
        'lblTitle
        '
        Me.lblTitle.Color1 = System.Drawing.Color.Transparent
        Me.lblTitle.Color2 = System.Drawing.Color.Peru
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "tSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.HorizentalAndVerticalEmbossed
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.PapayaWhip
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.Vertical
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.DimGray
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 82
        Me.lblTitle.Text = "تعیین وضعیت چک"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkRed
        Me.GroupBox1.Location = New System.Drawing.Point(8, 324)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(491, 146)
        Me.GroupBox1.TabIndex = 83
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "وضعیت چکها"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 17)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(485, 126)
        Me.TableLayoutPanel2.TabIndex = 85
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.lbl21)
        Me.Panel1.Controls.Add(Me.lbl02)
        Me.Panel1.Controls.Add(Me.lbl11)
        Me.Panel1.Controls.Add(Me.lbl12)
        Me.Panel1.Controls.Add(Me.lbl01)
        Me.Panel1.Controls.Add(Me.lbl22)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.lbl91)
        Me.Panel1.Controls.Add(Me.lbl31)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.lbl92)
        Me.Panel1.Controls.Add(Me.lbl32)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(243, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(242, 126)
        Me.Panel1.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(156, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 14)
        Me.Label7.TabIndex = 83
        Me.Label7.Text = "وصول شده:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl21
        '
        Me.lbl21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl21.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl21.ForeColor = System.Drawing.Color.OrangeRed
        Me.lbl21.Location = New System.Drawing.Point(121, 54)
        Me.lbl21.Name = "lbl21"
        Me.lbl21.Size = New System.Drawing.Size(33, 19)
        Me.lbl21.TabIndex = 93
        Me.lbl21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl02
        '
        Me.lbl02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl02.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl02.ForeColor = System.Drawing.Color.DarkRed
        Me.lbl02.Location = New System.Drawing.Point(6, 7)
        Me.lbl02.Name = "lbl02"
        Me.lbl02.Size = New System.Drawing.Size(112, 19)
        Me.lbl02.TabIndex = 94
        Me.lbl02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl11
        '
        Me.lbl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl11.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl11.ForeColor = System.Drawing.Color.OrangeRed
        Me.lbl11.Location = New System.Drawing.Point(121, 30)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(33, 19)
        Me.lbl11.TabIndex = 92
        Me.lbl11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl12
        '
        Me.lbl12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl12.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl12.ForeColor = System.Drawing.Color.DarkRed
        Me.lbl12.Location = New System.Drawing.Point(6, 30)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(112, 19)
        Me.lbl12.TabIndex = 95
        Me.lbl12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl01
        '
        Me.lbl01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl01.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl01.ForeColor = System.Drawing.Color.OrangeRed
        Me.lbl01.Location = New System.Drawing.Point(121, 7)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.Size = New System.Drawing.Size(33, 19)
        Me.lbl01.TabIndex = 91
        Me.lbl01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl22
        '
        Me.lbl22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl22.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl22.ForeColor = System.Drawing.Color.DarkRed
        Me.lbl22.Location = New System.Drawing.Point(6, 54)
        Me.lbl22.Name = "lbl22"
        Me.lbl22.Size = New System.Drawing.Size(112, 19)
        Me.lbl22.TabIndex = 96
        Me.lbl22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(156, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 14)
        Me.Label8.TabIndex = 84
        Me.Label8.Text = "در جریان وصول:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl91
        '
        Me.lbl91.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl91.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl91.ForeColor = System.Drawing.Color.OrangeRed
        Me.lbl91.Location = New System.Drawing.Point(121, 102)
        Me.lbl91.Name = "lbl91"
        Me.lbl91.Size = New System.Drawing.Size(33, 19)
        Me.lbl91.TabIndex = 97
        Me.lbl91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl31
        '
        Me.lbl31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl31.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl31.ForeColor = System.Drawing.Color.OrangeRed
        Me.lbl31.Location = New System.Drawing.Point(121, 79)
        Me.lbl31.Name = "lbl31"
        Me.lbl31.Size = New System.Drawing.Size(33, 19)
        Me.lbl31.TabIndex = 97
        Me.lbl31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(156, 57)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 14)
        Me.Label9.TabIndex = 85
        Me.Label9.Text = "واگذاری:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl92
        '
        Me.lbl92.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl92.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl92.ForeColor = System.Drawing.Color.DarkRed
        Me.lbl92.Location = New System.Drawing.Point(6, 102)
        Me.lbl92.Name = "lbl92"
        Me.lbl92.Size = New System.Drawing.Size(112, 19)
        Me.lbl92.TabIndex = 98
        Me.lbl92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl32
        '
        Me.lbl32.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl32.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl32.ForeColor = System.Drawing.Color.DarkRed
        Me.lbl32.Location = New System.Drawing.Point(6, 79)
        Me.lbl32.Name = "lbl32"
        Me.lbl32.Size = New System.Drawing.Size(112, 19)
        Me.lbl32.TabIndex = 98
        Me.lbl32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(156, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 14)
        Me.Label1.TabIndex = 86
        Me.Label1.Text = "امانی-تضمینی:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(156, 80)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 14)
        Me.Label12.TabIndex = 86
        Me.Label12.Text = "خرج شده:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lbl42)
        Me.Panel2.Controls.Add(Me.lbl82)
        Me.Panel2.Controls.Add(Me.lbl72)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.lbl81)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.lbl71)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.lbl62)
        Me.Panel2.Controls.Add(Me.lbl41)
        Me.Panel2.Controls.Add(Me.lbl52)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.lbl61)
        Me.Panel2.Controls.Add(Me.lbl51)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(243, 126)
        Me.Panel2.TabIndex = 1
        '
        'lbl42
        '
        Me.lbl42.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl42.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl42.ForeColor = System.Drawing.Color.DarkRed
        Me.lbl42.Location = New System.Drawing.Point(2, 7)
        Me.lbl42.Name = "lbl42"
        Me.lbl42.Size = New System.Drawing.Size(110, 19)
        Me.lbl42.TabIndex = 102
        Me.lbl42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl82
        '
        Me.lbl82.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl82.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl82.ForeColor = System.Drawing.Color.DarkRed
        Me.lbl82.Location = New System.Drawing.Point(2, 101)
        Me.lbl82.Name = "lbl82"
        Me.lbl82.Size = New System.Drawing.Size(110, 19)
        Me.lbl82.TabIndex = 106
        Me.lbl82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl72
        '
        Me.lbl72.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl72.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl72.ForeColor = System.Drawing.Color.DarkRed
        Me.lbl72.Location = New System.Drawing.Point(2, 77)
        Me.lbl72.Name = "lbl72"
        Me.lbl72.Size = New System.Drawing.Size(110, 19)
        Me.lbl72.TabIndex = 106
        Me.lbl72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(151, 102)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 14)
        Me.Label18.TabIndex = 90
        Me.Label18.Text = "باطل شده:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl81
        '
        Me.lbl81.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl81.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl81.ForeColor = System.Drawing.Color.OrangeRed
        Me.lbl81.Location = New System.Drawing.Point(115, 101)
        Me.lbl81.Name = "lbl81"
        Me.lbl81.Size = New System.Drawing.Size(33, 19)
        Me.lbl81.TabIndex = 105
        Me.lbl81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(151, 78)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(76, 14)
        Me.Label13.TabIndex = 90
        Me.Label13.Text = "پرداخت شده:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl71
        '
        Me.lbl71.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl71.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl71.ForeColor = System.Drawing.Color.OrangeRed
        Me.lbl71.Location = New System.Drawing.Point(115, 77)
        Me.lbl71.Name = "lbl71"
        Me.lbl71.Size = New System.Drawing.Size(33, 19)
        Me.lbl71.TabIndex = 105
        Me.lbl71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(151, 56)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(93, 14)
        Me.Label14.TabIndex = 89
        Me.Label14.Text = "در جریان پرداخت:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(151, 31)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 14)
        Me.Label10.TabIndex = 88
        Me.Label10.Text = "مرجوع شده:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl62
        '
        Me.lbl62.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl62.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl62.ForeColor = System.Drawing.Color.DarkRed
        Me.lbl62.Location = New System.Drawing.Point(2, 54)
        Me.lbl62.Name = "lbl62"
        Me.lbl62.Size = New System.Drawing.Size(110, 19)
        Me.lbl62.TabIndex = 104
        Me.lbl62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl41
        '
        Me.lbl41.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl41.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl41.ForeColor = System.Drawing.Color.OrangeRed
        Me.lbl41.Location = New System.Drawing.Point(115, 7)
        Me.lbl41.Name = "lbl41"
        Me.lbl41.Size = New System.Drawing.Size(33, 19)
        Me.lbl41.TabIndex = 99
        Me.lbl41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl52
        '
        Me.lbl52.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl52.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl52.ForeColor = System.Drawing.Color.DarkRed
        Me.lbl52.Location = New System.Drawing.Point(2, 30)
        Me.lbl52.Name = "lbl52"
        Me.lbl52.Size = New System.Drawing.Size(110, 19)
        Me.lbl52.TabIndex = 103
        Me.lbl52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(151, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 14)
        Me.Label11.TabIndex = 87
        Me.Label11.Text = "برگشت شده:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl61
        '
        Me.lbl61.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl61.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl61.ForeColor = System.Drawing.Color.OrangeRed
        Me.lbl61.Location = New System.Drawing.Point(115, 54)
        Me.lbl61.Name = "lbl61"
        Me.lbl61.Size = New System.Drawing.Size(33, 19)
        Me.lbl61.TabIndex = 101
        Me.lbl61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl51
        '
        Me.lbl51.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl51.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl51.ForeColor = System.Drawing.Color.OrangeRed
        Me.lbl51.Location = New System.Drawing.Point(115, 30)
        Me.lbl51.Name = "lbl51"
        Me.lbl51.Size = New System.Drawing.Size(33, 19)
        Me.lbl51.TabIndex = 100
        Me.lbl51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnChangeStatus
        '
        Me.btnChangeStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChangeStatus.BackColor = System.Drawing.Color.MistyRose
        Me.btnChangeStatus.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnChangeStatus.Location = New System.Drawing.Point(621, 444)
        Me.btnChangeStatus.MaskType = Component_Library.MaskButton.Type.DarkBall
        Me.btnChangeStatus.Name = "btnChangeStatus"
        Me.btnChangeStatus.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnChangeStatus.SchemeColor = Component_Library.MaskButton.Scheme.Gray
        Me.btnChangeStatus.Size = New System.Drawing.Size(140, 26)
        Me.btnChangeStatus.TabIndex = 63
        Me.btnChangeStatus.Text = "...تغییر وضعیت چک"
        Me.btnChangeStatus.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.lblSum)
        Me.GroupBox3.Controls.Add(Me.lblCount)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.ForeColor = System.Drawing.Color.DarkRed
        Me.GroupBox3.Location = New System.Drawing.Point(505, 325)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(256, 106)
        Me.GroupBox3.TabIndex = 84
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "آمار چک "
        '
        'lblSum
        '
        Me.lblSum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSum.AutoSize = True
        Me.lblSum.ForeColor = System.Drawing.Color.DarkRed
        Me.lblSum.Location = New System.Drawing.Point(24, 53)
        Me.lblSum.Name = "lblSum"
        Me.lblSum.Size = New System.Drawing.Size(13, 13)
        Me.lblSum.TabIndex = 88
        Me.lblSum.Text = "0"
        '
        'lblCount
        '
        Me.lblCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCount.AutoSize = True
        Me.lblCount.ForeColor = System.Drawing.Color.OrangeRed
        Me.lblCount.Location = New System.Drawing.Point(24, 29)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(13, 13)
        Me.lblCount.TabIndex = 87
        Me.lblCount.Text = "0"
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(148, 53)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 13)
        Me.Label15.TabIndex = 86
        Me.Label15.Text = "جمع کل چکها:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(148, 29)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(75, 13)
        Me.Label17.TabIndex = 85
        Me.Label17.Text = "تعداد کل چکها:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbKindC
        '
        Me.cmbKindC.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbKindC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKindC.FlatComboStyle = Component_Library.CustomComboBox.styles.SmartFrame
        Me.cmbKindC.Items.AddRange(New Object() {"همه موارد", "وصول شد", "در جریان وصول", "واگذاری", "خرج شد", "برگشت شده", "مرجوع شده", "درجریان پرداخت", "پرداخت شده", "باطل شده", "امانی - تضمینی"})
        Me.cmbKindC.Location = New System.Drawing.Point(468, 73)
        Me.cmbKindC.Name = "cmbKindC"
        Me.cmbKindC.Size = New System.Drawing.Size(173, 21)
        Me.cmbKindC.TabIndex = 2
        '
        'txtAcc2
        '
        Me.txtAcc2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc2.FlatComboStyle = Component_Library.PopupComboBox.styles.Smoke3D
        Me.txtAcc2.Location = New System.Drawing.Point(534, 45)
        Me.txtAcc2.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtAcc2.MaxLength = 8
        Me.txtAcc2.MoveWithEnter = False
        Me.txtAcc2.Name = "txtAcc2"
        Me.txtAcc2.ReadOnly = False
        Me.txtAcc2.Size = New System.Drawing.Size(107, 23)
        Me.txtAcc2.TabIndex = 1
        '
        'txtAccName2
        '
        Me.txtAccName2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAccName2.BackColor = System.Drawing.Color.FloralWhite
        Me.txtAccName2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAccName2.Enabled = False
        Me.txtAccName2.Location = New System.Drawing.Point(299, 45)
        Me.txtAccName2.Name = "txtAccName2"
        Me.txtAccName2.Size = New System.Drawing.Size(232, 21)
        Me.txtAccName2.TabIndex = 75
        '
        'txtDateTo
        '
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Smoke3D
        Me.txtDateTo.Location = New System.Drawing.Point(33, 45)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 32767
        Me.txtDateTo.MoveWithEnter = True
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(110, 23)
        Me.txtDateTo.TabIndex = 7
        '
        'lblAcc2
        '
        Me.lblAcc2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAcc2.AutoSize = True
        Me.lblAcc2.Location = New System.Drawing.Point(643, 49)
        Me.lblAcc2.Name = "lblAcc2"
        Me.lblAcc2.Size = New System.Drawing.Size(56, 13)
        Me.lblAcc2.TabIndex = 74
        Me.lblAcc2.Text = "کد شخص:"
        Me.lblAcc2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(643, 105)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 80
        Me.Label2.Text = "شماره حساب:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKindC
        '
        Me.lblKindC.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKindC.AutoSize = True
        Me.lblKindC.Location = New System.Drawing.Point(643, 77)
        Me.lblKindC.Name = "lblKindC"
        Me.lblKindC.Size = New System.Drawing.Size(66, 13)
        Me.lblKindC.TabIndex = 69
        Me.lblKindC.Text = "وضعیت چک:"
        Me.lblKindC.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNoJary
        '
        Me.txtNoJary.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNoJary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNoJary.FlatComboStyle = Component_Library.MaskTextBox.styles.SmartFrame
        Me.txtNoJary.Location = New System.Drawing.Point(468, 101)
        Me.txtNoJary.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtNoJary.MaxFixLength = 0
        Me.txtNoJary.MaxFloatLength = 0
        Me.txtNoJary.MaxLength = 15
        Me.txtNoJary.MaxValue = Nothing
        Me.txtNoJary.MinValue = Nothing
        Me.txtNoJary.MoveWithEnter = True
        Me.txtNoJary.Name = "txtNoJary"
        Me.txtNoJary.Size = New System.Drawing.Size(174, 21)
        Me.txtNoJary.TabIndex = 3
        '
        'txtAcc1
        '
        Me.txtAcc1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc1.FlatComboStyle = Component_Library.PopupComboBox.styles.Smoke3D
        Me.txtAcc1.Location = New System.Drawing.Point(534, 17)
        Me.txtAcc1.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtAcc1.MaxLength = 8
        Me.txtAcc1.MoveWithEnter = True
        Me.txtAcc1.Name = "txtAcc1"
        Me.txtAcc1.ReadOnly = False
        Me.txtAcc1.Size = New System.Drawing.Size(107, 23)
        Me.txtAcc1.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(259, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 82
        Me.Label4.Text = "مبلغ چک:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAccName1
        '
        Me.txtAccName1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAccName1.BackColor = System.Drawing.Color.FloralWhite
        Me.txtAccName1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAccName1.Enabled = False
        Me.txtAccName1.Location = New System.Drawing.Point(299, 17)
        Me.txtAccName1.Name = "txtAccName1"
        Me.txtAccName1.Size = New System.Drawing.Size(232, 21)
        Me.txtAccName1.TabIndex = 66
        '
        'txtMab
        '
        Me.txtMab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMab.FlatComboStyle = Component_Library.MaskTextBox.styles.SmartFrame
        Me.txtMab.Location = New System.Drawing.Point(6, 101)
        Me.txtMab.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtMab.MaxFixLength = 0
        Me.txtMab.MaxFloatLength = 0
        Me.txtMab.MaxLength = 15
        Me.txtMab.MaxValue = Nothing
        Me.txtMab.MinValue = Nothing
        Me.txtMab.MoveWithEnter = True
        Me.txtMab.Name = "txtMab"
        Me.txtMab.Size = New System.Drawing.Size(134, 21)
        Me.txtMab.TabIndex = 10
        '
        'lblAcc1
        '
        Me.lblAcc1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAcc1.AutoSize = True
        Me.lblAcc1.Location = New System.Drawing.Point(643, 21)
        Me.lblAcc1.Name = "lblAcc1"
        Me.lblAcc1.Size = New System.Drawing.Size(63, 13)
        Me.lblAcc1.TabIndex = 64
        Me.lblAcc1.Text = "حساب چک:"
        Me.lblAcc1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(150, 76)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 13)
        Me.Label6.TabIndex = 83
        Me.Label6.Text = "شماره چک:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(146, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 13)
        Me.Label5.TabIndex = 60
        Me.Label5.Text = "تا:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCheck
        '
        Me.txtCheck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCheck.FlatComboStyle = Component_Library.MaskTextBox.styles.SmartFrame
        Me.txtCheck.Location = New System.Drawing.Point(6, 73)
        Me.txtCheck.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtCheck.MaxFixLength = 0
        Me.txtCheck.MaxFloatLength = 0
        Me.txtCheck.MaxLength = 15
        Me.txtCheck.MaxValue = Nothing
        Me.txtCheck.MinValue = Nothing
        Me.txtCheck.MoveWithEnter = True
        Me.txtCheck.Name = "txtCheck"
        Me.txtCheck.Size = New System.Drawing.Size(137, 21)
        Me.txtCheck.TabIndex = 16
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(146, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 13)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "محدوده تاریخ چک از:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbMab
        '
        Me.cmbMab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMab.FlatComboStyle = Component_Library.CustomComboBox.styles.SmartFrame
        Me.cmbMab.FormattingEnabled = True
        Me.cmbMab.Items.AddRange(New Object() {"برابر با", "کمتر از", "بیشتر از", "کمتر و مساوی با", "بیشتر و مساوی با"})
        Me.cmbMab.Location = New System.Drawing.Point(142, 101)
        Me.cmbMab.Name = "cmbMab"
        Me.cmbMab.Size = New System.Drawing.Size(115, 21)
        Me.cmbMab.TabIndex = 9
        '
        'txtDateFrom
        '
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Smoke3D
        Me.txtDateFrom.Location = New System.Drawing.Point(33, 17)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 32767
        Me.txtDateFrom.MoveWithEnter = True
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(110, 23)
        Me.txtDateFrom.TabIndex = 6
        '
        'chkAvalDore
        '
        Me.chkAvalDore.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAvalDore.AutoSize = True
        Me.chkAvalDore.Location = New System.Drawing.Point(343, 104)
        Me.chkAvalDore.Name = "chkAvalDore"
        Me.chkAvalDore.Size = New System.Drawing.Size(98, 17)
        Me.chkAvalDore.TabIndex = 5
        Me.chkAvalDore.Text = "چکهای اول دوره"
        Me.chkAvalDore.UseVisualStyleBackColor = True
        '
        'chkPrsnCheck
        '
        Me.chkPrsnCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPrsnCheck.AutoSize = True
        Me.chkPrsnCheck.Checked = True
        Me.chkPrsnCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPrsnCheck.Location = New System.Drawing.Point(299, 80)
        Me.chkPrsnCheck.Name = "chkPrsnCheck"
        Me.chkPrsnCheck.Size = New System.Drawing.Size(142, 17)
        Me.chkPrsnCheck.TabIndex = 4
        Me.chkPrsnCheck.Text = "چك شخص صاحب حساب"
        Me.chkPrsnCheck.UseVisualStyleBackColor = True
        '
        'grpTitle
        '
        Me.grpTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpTitle.Controls.Add(Me.chkPrsnCheck)
        Me.grpTitle.Controls.Add(Me.chkAvalDore)
        Me.grpTitle.Controls.Add(Me.txtDateFrom)
        Me.grpTitle.Controls.Add(Me.cmbMab)
        Me.grpTitle.Controls.Add(Me.Label3)
        Me.grpTitle.Controls.Add(Me.txtCheck)
        Me.grpTitle.Controls.Add(Me.Label5)
        Me.grpTitle.Controls.Add(Me.Label6)
        Me.grpTitle.Controls.Add(Me.lblAcc1)
        Me.grpTitle.Controls.Add(Me.txtMab)
        Me.grpTitle.Controls.Add(Me.txtAccName1)
        Me.grpTitle.Controls.Add(Me.Label4)
        Me.grpTitle.Controls.Add(Me.txtAcc1)
        Me.grpTitle.Controls.Add(Me.txtNoJary)
        Me.grpTitle.Controls.Add(Me.lblKindC)
        Me.grpTitle.Controls.Add(Me.Label2)
        Me.grpTitle.Controls.Add(Me.lblAcc2)
        Me.grpTitle.Controls.Add(Me.txtDateTo)
        Me.grpTitle.Controls.Add(Me.txtAccName2)
        Me.grpTitle.Controls.Add(Me.txtAcc2)
        Me.grpTitle.Controls.Add(Me.cmbKindC)
        Me.grpTitle.ForeColor = System.Drawing.Color.Black
        Me.grpTitle.Location = New System.Drawing.Point(8, 31)
        Me.grpTitle.Name = "grpTitle"
        Me.grpTitle.Size = New System.Drawing.Size(753, 132)
        Me.grpTitle.TabIndex = 0
        Me.grpTitle.TabStop = False
        '
        'cbnCheckStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(769, 478)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btnChangeStatus)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.grd)
        Me.Controls.Add(Me.grpTitle)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.ForeColor = System.Drawing.Color.DarkRed
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(426, 408)
        Me.MinimumSize = New System.Drawing.Size(744, 512)
        Me.Name = "cbnCheckStatus"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.Text = "تعیین وضعیت چک و جستجو"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.grpTitle.ResumeLayout(False)
        Me.grpTitle.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSum As System.Windows.Forms.Label
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents colDateV As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents cmdEditHdr As System.Data.SqlClient.SqlCommand
    Friend WithEvents cmdInsHdr As System.Data.SqlClient.SqlCommand
    Friend WithEvents cmdDelITM As System.Data.SqlClient.SqlCommand
    Friend WithEvents cmdSetEditPayment As System.Data.SqlClient.SqlCommand
    Friend WithEvents cmdDelPayment As System.Data.SqlClient.SqlCommand
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents grd As Component_Library.DataGridControl
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colDate As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colCheck As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colMab As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colStatus As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents colBnkShobe As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents btnChangeStatus As Component_Library.MaskButton
    Friend WithEvents colBName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colBNo As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colSanad As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents cmbKindC As Component_Library.CustomComboBox
    Friend WithEvents txtAcc2 As Component_Library.PopupComboBox
    Friend WithEvents txtAccName2 As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents lblAcc2 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblKindC As System.Windows.Forms.Label
    Friend WithEvents txtNoJary As Component_Library.MaskTextBox
    Friend WithEvents txtAcc1 As Component_Library.PopupComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtAccName1 As System.Windows.Forms.Label
    Friend WithEvents txtMab As Component_Library.MaskTextBox
    Friend WithEvents lblAcc1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCheck As Component_Library.MaskTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbMab As Component_Library.CustomComboBox
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents chkAvalDore As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrsnCheck As System.Windows.Forms.CheckBox
    Friend WithEvents grpTitle As System.Windows.Forms.GroupBox
    Friend WithEvents lbl72 As System.Windows.Forms.Label
    Friend WithEvents lbl71 As System.Windows.Forms.Label
    Friend WithEvents lbl42 As System.Windows.Forms.Label
    Friend WithEvents lbl62 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl52 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbl61 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lbl51 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lbl41 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lbl32 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lbl31 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lbl22 As System.Windows.Forms.Label
    Friend WithEvents lbl01 As System.Windows.Forms.Label
    Friend WithEvents lbl12 As System.Windows.Forms.Label
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents lbl02 As System.Windows.Forms.Label
    Friend WithEvents lbl21 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lbl91 As System.Windows.Forms.Label
    Friend WithEvents lbl92 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl82 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lbl81 As System.Windows.Forms.Label
End Class
