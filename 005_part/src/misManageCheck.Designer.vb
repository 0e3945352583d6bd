<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class misManageCheck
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
        Me.lblTitle = New Component_Library.CustomLabel
        Me.grdCbtCheck = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.colWeek = New Component_Library.FormattableTextBoxColumn
        Me.colDate = New Component_Library.FormattableTextBoxColumn
        Me.colCnt = New Component_Library.FormattableTextBoxColumn
        Me.colSum = New Component_Library.FormattableTextBoxColumn
        Me.colCnt1 = New Component_Library.FormattableTextBoxColumn
        Me.colSum1 = New Component_Library.FormattableTextBoxColumn
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.grpTitle = New System.Windows.Forms.GroupBox
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnOK = New Component_Library.MaskButton
        Me.btnPrint = New Component_Library.MaskButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.txtSumChP = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtSumMabV = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtNumChV = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.txtSumMabP = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.btnRiz = New Component_Library.MaskButton
        CType(Me.grdCbtCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.grpTitle.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Color1 = System.Drawing.Color.Transparent
        Me.lblTitle.Color2 = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "tSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.Carved
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.FloralWhite
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.BackwardDiagonal
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.SaddleBrown
        Me.lblTitle.Size = New System.Drawing.Size(743, 34)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "گزارش مدیریت چکها"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'grdCbtCheck
        '
        Me.grdCbtCheck.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdCbtCheck.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCbtCheck.BackColor = System.Drawing.Color.LemonChiffon
        Me.grdCbtCheck.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdCbtCheck.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.grdCbtCheck.CaptionForeColor = System.Drawing.Color.OldLace
        Me.grdCbtCheck.CaptionText = "چکهای در جریان وصول - در جریان پرداخت"
        Me.grdCbtCheck.ColumnResize = CType(-1, Integer)
        Me.grdCbtCheck.DataMember = ""
        Me.grdCbtCheck.FlatMode = True
        Me.grdCbtCheck.ForeColor = System.Drawing.Color.SaddleBrown
        Me.grdCbtCheck.GridLineColor = System.Drawing.Color.Khaki
        Me.grdCbtCheck.HeaderBackColor = System.Drawing.Color.Sienna
        Me.grdCbtCheck.HeaderForeColor = System.Drawing.Color.PapayaWhip
        Me.grdCbtCheck.LinkColor = System.Drawing.Color.Teal
        Me.grdCbtCheck.Location = New System.Drawing.Point(3, 3)
        Me.grdCbtCheck.MoveWithEnter = True
        Me.grdCbtCheck.Name = "grdCbtCheck"
        Me.grdCbtCheck.ReadOnly = True
        Me.grdCbtCheck.RowHeaderWidth = 16
        Me.grdCbtCheck.SchemeColor = Component_Library.DataGridControl.Scheme.Blue_Orange
        Me.grdCbtCheck.SelectionBackColor = System.Drawing.Color.Orange
        Me.grdCbtCheck.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdCbtCheck.SetColumnSize = 0
        Me.grdCbtCheck.Size = New System.Drawing.Size(726, 174)
        Me.grdCbtCheck.TabIndex = 0
        Me.grdCbtCheck.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        Me.grdCbtCheck.Tip = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AllowSorting = False
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.LemonChiffon
        Me.DataGridTableStyleControl1.DataGrid = Me.grdCbtCheck
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colWeek, Me.colDate, Me.colCnt, Me.colSum, Me.colCnt1, Me.colSum1})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Khaki
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.Sienna
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.PapayaWhip
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Blue_Orange
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.Orange
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colWeek
        '
        Me.colWeek.Format = ""
        Me.colWeek.FormatInfo = Nothing
        Me.colWeek.HeaderText = "هفته"
        Me.colWeek.MappingName = "Week"
        Me.colWeek.NullText = ""
        Me.colWeek.Width = 69
        '
        'colDate
        '
        Me.colDate.Format = ""
        Me.colDate.FormatInfo = Nothing
        Me.colDate.HeaderText = "تاریخ"
        Me.colDate.MappingName = "Date"
        Me.colDate.NullText = ""
        Me.colDate.Width = 73
        '
        'colCnt
        '
        Me.colCnt.Format = ""
        Me.colCnt.FormatInfo = Nothing
        Me.colCnt.HeaderText = "تعداد چکها "
        Me.colCnt.MappingName = "CountChV"
        Me.colCnt.NullText = ""
        Me.colCnt.Width = 129
        '
        'colSum
        '
        Me.colSum.Format = "###,###.###"
        Me.colSum.FormatInfo = Nothing
        Me.colSum.HeaderText = "جمع چکها در جریان وصول"
        Me.colSum.MappingName = "SumChV"
        Me.colSum.NullText = ""
        Me.colSum.Width = 129
        '
        'colCnt1
        '
        Me.colCnt1.Format = ""
        Me.colCnt1.FormatInfo = Nothing
        Me.colCnt1.HeaderText = "تعداد چکها "
        Me.colCnt1.MappingName = "CountChP"
        Me.colCnt1.NullText = ""
        Me.colCnt1.Width = 129
        '
        'colSum1
        '
        Me.colSum1.Format = "###,###.###"
        Me.colSum1.FormatInfo = Nothing
        Me.colSum1.HeaderText = "جمع چکها در جریان پرداخت"
        Me.colSum1.MappingName = "SumChP"
        Me.colSum1.NullText = ""
        Me.colSum1.Width = 160
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.grdCbtCheck, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 96)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(732, 180)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'grpTitle
        '
        Me.grpTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpTitle.Controls.Add(Me.txtDateFrom)
        Me.grpTitle.Controls.Add(Me.txtDateTo)
        Me.grpTitle.Controls.Add(Me.Label4)
        Me.grpTitle.Controls.Add(Me.Label5)
        Me.grpTitle.ForeColor = System.Drawing.Color.Black
        Me.grpTitle.Location = New System.Drawing.Point(7, 40)
        Me.grpTitle.Name = "grpTitle"
        Me.grpTitle.Size = New System.Drawing.Size(730, 54)
        Me.grpTitle.TabIndex = 1
        Me.grpTitle.TabStop = False
        '
        'txtDateFrom
        '
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.xpComboStyle
        Me.txtDateFrom.Location = New System.Drawing.Point(128, 21)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 6
        Me.txtDateFrom.MoveWithEnter = False
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(100, 23)
        Me.txtDateFrom.TabIndex = 1
        '
        'txtDateTo
        '
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.xpComboStyle
        Me.txtDateTo.Location = New System.Drawing.Point(7, 21)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 6
        Me.txtDateTo.MoveWithEnter = False
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(100, 23)
        Me.txtDateTo.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(227, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "از تاریخ:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(107, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "تا:"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.Moccasin
        Me.btnOK.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnOK.Location = New System.Drawing.Point(574, 330)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.Search
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Orange
        Me.btnOK.Size = New System.Drawing.Size(163, 26)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "نمایش اطلاعات "
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.BackColor = System.Drawing.Color.Moccasin
        Me.btnPrint.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnPrint.Location = New System.Drawing.Point(9, 329)
        Me.btnPrint.MaskType = Component_Library.MaskButton.Type.Search
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnPrint.SchemeColor = Component_Library.MaskButton.Scheme.Orange
        Me.btnPrint.Size = New System.Drawing.Size(140, 26)
        Me.btnPrint.TabIndex = 7
        Me.btnPrint.Text = "چاپ اطلاعات"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Location = New System.Drawing.Point(565, 330)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(4, 26)
        Me.Panel1.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(6, 271)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(730, 49)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 4
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Panel3, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel4, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel5, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel6, 3, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 17)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(724, 29)
        Me.TableLayoutPanel3.TabIndex = 8
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.txtSumChP)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(197, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(166, 29)
        Me.Panel3.TabIndex = 0
        '
        'txtSumChP
        '
        Me.txtSumChP.BackColor = System.Drawing.Color.FloralWhite
        Me.txtSumChP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSumChP.ForeColor = System.Drawing.Color.Red
        Me.txtSumChP.Location = New System.Drawing.Point(1, 5)
        Me.txtSumChP.Name = "txtSumChP"
        Me.txtSumChP.Size = New System.Drawing.Size(44, 21)
        Me.txtSumChP.TabIndex = 89
        Me.txtSumChP.Text = "0"
        Me.txtSumChP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(48, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 13)
        Me.Label8.TabIndex = 86
        Me.Label8.Text = "تعداد در جریان پرداخت:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.txtSumMabV)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(363, 0)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(195, 29)
        Me.Panel4.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(105, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 84
        Me.Label6.Text = "مبلغ چکها:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtSumMabV
        '
        Me.txtSumMabV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSumMabV.BackColor = System.Drawing.Color.FloralWhite
        Me.txtSumMabV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSumMabV.ForeColor = System.Drawing.Color.Red
        Me.txtSumMabV.Location = New System.Drawing.Point(1, 5)
        Me.txtSumMabV.Name = "txtSumMabV"
        Me.txtSumMabV.Size = New System.Drawing.Size(101, 21)
        Me.txtSumMabV.TabIndex = 85
        Me.txtSumMabV.Text = "0"
        Me.txtSumMabV.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Controls.Add(Me.txtNumChV)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(558, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(166, 29)
        Me.Panel5.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(58, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 13)
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "در جریان وصول و واگذاری:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNumChV
        '
        Me.txtNumChV.BackColor = System.Drawing.Color.FloralWhite
        Me.txtNumChV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumChV.ForeColor = System.Drawing.Color.Red
        Me.txtNumChV.Location = New System.Drawing.Point(1, 5)
        Me.txtNumChV.Name = "txtNumChV"
        Me.txtNumChV.Size = New System.Drawing.Size(52, 21)
        Me.txtNumChV.TabIndex = 81
        Me.txtNumChV.Text = "0"
        Me.txtNumChV.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.txtSumMabP)
        Me.Panel6.Controls.Add(Me.Label9)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(197, 29)
        Me.Panel6.TabIndex = 3
        '
        'txtSumMabP
        '
        Me.txtSumMabP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSumMabP.BackColor = System.Drawing.Color.FloralWhite
        Me.txtSumMabP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSumMabP.ForeColor = System.Drawing.Color.Red
        Me.txtSumMabP.Location = New System.Drawing.Point(1, 5)
        Me.txtSumMabP.Name = "txtSumMabP"
        Me.txtSumMabP.Size = New System.Drawing.Size(104, 21)
        Me.txtSumMabP.TabIndex = 87
        Me.txtSumMabP.Text = "0"
        Me.txtSumMabP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(108, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 13)
        Me.Label9.TabIndex = 88
        Me.Label9.Text = "مبلغ چکها:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnRiz
        '
        Me.btnRiz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRiz.BackColor = System.Drawing.Color.Moccasin
        Me.btnRiz.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnRiz.Location = New System.Drawing.Point(396, 329)
        Me.btnRiz.MaskType = Component_Library.MaskButton.Type.Search
        Me.btnRiz.Name = "btnRiz"
        Me.btnRiz.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnRiz.SchemeColor = Component_Library.MaskButton.Scheme.Orange
        Me.btnRiz.Size = New System.Drawing.Size(163, 26)
        Me.btnRiz.TabIndex = 6
        Me.btnRiz.Text = "ریز نمایش چکهای روز"
        Me.btnRiz.UseVisualStyleBackColor = False
        '
        'misManageCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(743, 367)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnRiz)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grpTitle)
        Me.Controls.Add(Me.lblTitle)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.KeyPreview = True
        Me.Name = "misManageCheck"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "گزارش مدیریت چکها"
        CType(Me.grdCbtCheck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.grpTitle.ResumeLayout(False)
        Me.grpTitle.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents grdCbtCheck As Component_Library.DataGridControl
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents grpTitle As System.Windows.Forms.GroupBox
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colWeek As Component_Library.FormattableTextBoxColumn
    Friend WithEvents colDate As Component_Library.FormattableTextBoxColumn
    Friend WithEvents colCnt As Component_Library.FormattableTextBoxColumn
    Friend WithEvents colSum As Component_Library.FormattableTextBoxColumn
    Friend WithEvents btnPrint As Component_Library.MaskButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtNumChV As System.Windows.Forms.Label
    Friend WithEvents txtSumMabP As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtSumChP As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtSumMabV As System.Windows.Forms.Label
    Friend WithEvents colCnt1 As Component_Library.FormattableTextBoxColumn
    Friend WithEvents colSum1 As Component_Library.FormattableTextBoxColumn
    Friend WithEvents btnRiz As Component_Library.MaskButton
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
End Class
