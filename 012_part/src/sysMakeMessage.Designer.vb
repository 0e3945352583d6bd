<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sysMakeMessage
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtTitleFromGrp = New System.Windows.Forms.Label()
        Me.txtFromGrp = New Component_Library.PopupComboBox()
        Me.txtToGrp = New Component_Library.PopupComboBox()
        Me.txtTitleToGrp = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblAcc2 = New System.Windows.Forms.Label()
        Me.txtMoshtariName = New System.Windows.Forms.Label()
        Me.txtMoshtari = New Component_Library.PopupComboBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.btnDelNotSendAll = New Component_Library.MaskButton()
        Me.btnDelNotSend = New Component_Library.MaskButton()
        Me.grdNotSend = New Component_Library.DataGridControl()
        Me.DataGridTableStyleControl2 = New Component_Library.DataGridTableStyleControl()
        Me.colDate = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colTime = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colTel = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colTxt = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colStatus = New Component_Library.DataGridRowSelectedColumnControl()
        Me.btnDelSendAll = New Component_Library.MaskButton()
        Me.btnDelSend = New Component_Library.MaskButton()
        Me.grdSend = New Component_Library.DataGridControl()
        Me.DataGridTableStyleControl3 = New Component_Library.DataGridTableStyleControl()
        Me.colDate1 = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colTime1 = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colTel1 = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colTxt1 = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colType1 = New Component_Library.DataGridRowSelectedColumnControl()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtMobile = New Component_Library.MaskTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtMessage = New Component_Library.MaskTextBox()
        Me.txtTime = New Component_Library.MaskTextBox()
        Me.btnCreate = New Component_Library.MaskButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDate = New Component_Library.PopupComboBox()
        Me.chkMobile = New System.Windows.Forms.CheckBox()
        Me.grdMakeMessage = New Component_Library.DataGridControl()
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl()
        Me.colCode = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colName = New Component_Library.DataGridRowSelectedColumnControl()
        Me.colMobile = New Component_Library.DataGridRowSelectedColumnControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox3.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.grdNotSend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdSend, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grdMakeMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.txtTitleFromGrp)
        Me.GroupBox3.Controls.Add(Me.txtFromGrp)
        Me.GroupBox3.Controls.Add(Me.txtToGrp)
        Me.GroupBox3.Controls.Add(Me.txtTitleToGrp)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.lblAcc2)
        Me.GroupBox3.Controls.Add(Me.txtMoshtariName)
        Me.GroupBox3.Controls.Add(Me.txtMoshtari)
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(13, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(623, 122)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "انتخاب اشخاص"
        '
        'txtTitleFromGrp
        '
        Me.txtTitleFromGrp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleFromGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleFromGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleFromGrp.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleFromGrp.Location = New System.Drawing.Point(202, 26)
        Me.txtTitleFromGrp.Name = "txtTitleFromGrp"
        Me.txtTitleFromGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleFromGrp.Size = New System.Drawing.Size(229, 20)
        Me.txtTitleFromGrp.TabIndex = 91
        '
        'txtFromGrp
        '
        Me.txtFromGrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFromGrp.FlatComboStyle = Component_Library.PopupComboBox.styles.Office
        Me.txtFromGrp.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtFromGrp.Location = New System.Drawing.Point(437, 25)
        Me.txtFromGrp.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtFromGrp.MaxLength = 6
        Me.txtFromGrp.MoveWithEnter = False
        Me.txtFromGrp.Name = "txtFromGrp"
        Me.txtFromGrp.ReadOnly = False
        Me.txtFromGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtFromGrp.Size = New System.Drawing.Size(107, 23)
        Me.txtFromGrp.TabIndex = 0
        '
        'txtToGrp
        '
        Me.txtToGrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtToGrp.FlatComboStyle = Component_Library.PopupComboBox.styles.Office
        Me.txtToGrp.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtToGrp.Location = New System.Drawing.Point(437, 55)
        Me.txtToGrp.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtToGrp.MaxLength = 6
        Me.txtToGrp.MoveWithEnter = False
        Me.txtToGrp.Name = "txtToGrp"
        Me.txtToGrp.ReadOnly = False
        Me.txtToGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtToGrp.Size = New System.Drawing.Size(107, 23)
        Me.txtToGrp.TabIndex = 1
        '
        'txtTitleToGrp
        '
        Me.txtTitleToGrp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleToGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleToGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleToGrp.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleToGrp.Location = New System.Drawing.Point(202, 56)
        Me.txtTitleToGrp.Name = "txtTitleToGrp"
        Me.txtTitleToGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleToGrp.Size = New System.Drawing.Size(229, 20)
        Me.txtTitleToGrp.TabIndex = 90
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(549, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 83
        Me.Label3.Text = "تا گروه:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(549, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 80
        Me.Label1.Text = "از گروه:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAcc2
        '
        Me.lblAcc2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAcc2.AutoSize = True
        Me.lblAcc2.ForeColor = System.Drawing.Color.Black
        Me.lblAcc2.Location = New System.Drawing.Point(549, 88)
        Me.lblAcc2.Name = "lblAcc2"
        Me.lblAcc2.Size = New System.Drawing.Size(42, 13)
        Me.lblAcc2.TabIndex = 77
        Me.lblAcc2.Text = "شخص:"
        Me.lblAcc2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMoshtariName
        '
        Me.txtMoshtariName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMoshtariName.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtMoshtariName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMoshtariName.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtMoshtariName.Location = New System.Drawing.Point(202, 83)
        Me.txtMoshtariName.Name = "txtMoshtariName"
        Me.txtMoshtariName.Size = New System.Drawing.Size(229, 21)
        Me.txtMoshtariName.TabIndex = 78
        '
        'txtMoshtari
        '
        Me.txtMoshtari.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMoshtari.FlatComboStyle = Component_Library.PopupComboBox.styles.Office
        Me.txtMoshtari.Location = New System.Drawing.Point(437, 83)
        Me.txtMoshtari.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMoshtari.MaxLength = 8
        Me.txtMoshtari.MoveWithEnter = False
        Me.txtMoshtari.Name = "txtMoshtari"
        Me.txtMoshtari.ReadOnly = False
        Me.txtMoshtari.Size = New System.Drawing.Size(107, 23)
        Me.txtMoshtari.TabIndex = 2
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(6, 24)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnDelNotSendAll)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnDelNotSend)
        Me.SplitContainer1.Panel1.Controls.Add(Me.grdNotSend)
        Me.SplitContainer1.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnDelSendAll)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnDelSend)
        Me.SplitContainer1.Panel2.Controls.Add(Me.grdSend)
        Me.SplitContainer1.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SplitContainer1.Size = New System.Drawing.Size(637, 419)
        Me.SplitContainer1.SplitterDistance = 207
        Me.SplitContainer1.TabIndex = 12
        '
        'btnDelNotSendAll
        '
        Me.btnDelNotSendAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelNotSendAll.BackColor = System.Drawing.Color.Moccasin
        Me.btnDelNotSendAll.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnDelNotSendAll.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnDelNotSendAll.Location = New System.Drawing.Point(334, 172)
        Me.btnDelNotSendAll.MaskType = Component_Library.MaskButton.Type.delete
        Me.btnDelNotSendAll.Name = "btnDelNotSendAll"
        Me.btnDelNotSendAll.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelNotSendAll.SchemeColor = Component_Library.MaskButton.Scheme.Rizz
        Me.btnDelNotSendAll.Size = New System.Drawing.Size(164, 22)
        Me.btnDelNotSendAll.TabIndex = 15
        Me.btnDelNotSendAll.Text = "حذف کلیه ردیف ها"
        Me.btnDelNotSendAll.UseVisualStyleBackColor = False
        '
        'btnDelNotSend
        '
        Me.btnDelNotSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelNotSend.BackColor = System.Drawing.Color.Moccasin
        Me.btnDelNotSend.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnDelNotSend.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnDelNotSend.Location = New System.Drawing.Point(504, 172)
        Me.btnDelNotSend.MaskType = Component_Library.MaskButton.Type.delete
        Me.btnDelNotSend.Name = "btnDelNotSend"
        Me.btnDelNotSend.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelNotSend.SchemeColor = Component_Library.MaskButton.Scheme.Rizz
        Me.btnDelNotSend.Size = New System.Drawing.Size(132, 22)
        Me.btnDelNotSend.TabIndex = 14
        Me.btnDelNotSend.Text = "حذف ردیف"
        Me.btnDelNotSend.UseVisualStyleBackColor = False
        '
        'grdNotSend
        '
        Me.grdNotSend.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdNotSend.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdNotSend.BackColor = System.Drawing.Color.OldLace
        Me.grdNotSend.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdNotSend.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdNotSend.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.grdNotSend.CaptionForeColor = System.Drawing.Color.OldLace
        Me.grdNotSend.CaptionText = "پیام های ارسال نشده"
        Me.grdNotSend.ColumnResize = Component_Library.DataGridControl.Resize.Auto
        Me.grdNotSend.DataMember = ""
        Me.grdNotSend.FlatMode = True
        Me.grdNotSend.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grdNotSend.GridLineColor = System.Drawing.Color.Tan
        Me.grdNotSend.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.grdNotSend.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grdNotSend.HeaderFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.grdNotSend.HeaderForeColor = System.Drawing.Color.White
        Me.grdNotSend.LinkColor = System.Drawing.Color.Teal
        Me.grdNotSend.Location = New System.Drawing.Point(0, 0)
        Me.grdNotSend.MoveWithEnter = False
        Me.grdNotSend.Name = "grdNotSend"
        Me.grdNotSend.ParentRowsBackColor = System.Drawing.Color.Gainsboro
        Me.grdNotSend.ParentRowsForeColor = System.Drawing.Color.MidnightBlue
        Me.grdNotSend.ReadOnly = True
        Me.grdNotSend.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdNotSend.RowHeaderWidth = 16
        Me.grdNotSend.SchemeColor = Component_Library.DataGridControl.Scheme.Bej
        Me.grdNotSend.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grdNotSend.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdNotSend.SetColumnSize = Component_Library.DataGridControl.Collapse.All
        Me.grdNotSend.Size = New System.Drawing.Size(637, 155)
        Me.grdNotSend.TabIndex = 13
        Me.grdNotSend.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl2})
        Me.grdNotSend.Tip = True
        '
        'DataGridTableStyleControl2
        '
        Me.DataGridTableStyleControl2.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.DataGridTableStyleControl2.BackColor = System.Drawing.Color.LemonChiffon
        Me.DataGridTableStyleControl2.DataGrid = Me.grdNotSend
        Me.DataGridTableStyleControl2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.DataGridTableStyleControl2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colDate, Me.colTime, Me.colTel, Me.colTxt, Me.colStatus})
        Me.DataGridTableStyleControl2.GridLineColor = System.Drawing.Color.Khaki
        Me.DataGridTableStyleControl2.HeaderBackColor = System.Drawing.Color.Sienna
        Me.DataGridTableStyleControl2.HeaderForeColor = System.Drawing.Color.PapayaWhip
        Me.DataGridTableStyleControl2.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl2.RowHeaderWidth = 16
        Me.DataGridTableStyleControl2.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Milky
        Me.DataGridTableStyleControl2.SelectionBackColor = System.Drawing.Color.Orange
        Me.DataGridTableStyleControl2.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colDate
        '
        Me.colDate.Format = ""
        Me.colDate.FormatInfo = Nothing
        Me.colDate.HeaderText = "تاریخ"
        Me.colDate.MappingName = "SendDate"
        Me.colDate.NullText = ""
        Me.colDate.Width = 75
        '
        'colTime
        '
        Me.colTime.Format = ""
        Me.colTime.FormatInfo = Nothing
        Me.colTime.HeaderText = "زمان"
        Me.colTime.MappingName = "SendTime"
        Me.colTime.NullText = ""
        Me.colTime.Width = 75
        '
        'colTel
        '
        Me.colTel.Format = ""
        Me.colTel.FormatInfo = Nothing
        Me.colTel.HeaderText = "شماره موبایل"
        Me.colTel.MappingName = "Tel"
        Me.colTel.NullText = ""
        Me.colTel.Width = 110
        '
        'colTxt
        '
        Me.colTxt.Format = ""
        Me.colTxt.FormatInfo = Nothing
        Me.colTxt.HeaderText = "متن پیام"
        Me.colTxt.MappingName = "txt"
        Me.colTxt.NullText = ""
        Me.colTxt.Width = 225
        '
        'colStatus
        '
        Me.colStatus.Format = ""
        Me.colStatus.FormatInfo = Nothing
        Me.colStatus.HeaderText = "وضعیت"
        Me.colStatus.MappingName = "StatusName"
        Me.colStatus.NullText = ""
        Me.colStatus.Width = 110
        '
        'btnDelSendAll
        '
        Me.btnDelSendAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelSendAll.BackColor = System.Drawing.Color.Moccasin
        Me.btnDelSendAll.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnDelSendAll.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnDelSendAll.Location = New System.Drawing.Point(335, 186)
        Me.btnDelSendAll.MaskType = Component_Library.MaskButton.Type.delete
        Me.btnDelSendAll.Name = "btnDelSendAll"
        Me.btnDelSendAll.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelSendAll.SchemeColor = Component_Library.MaskButton.Scheme.Rizz
        Me.btnDelSendAll.Size = New System.Drawing.Size(164, 22)
        Me.btnDelSendAll.TabIndex = 17
        Me.btnDelSendAll.Text = "حذف کلیه ردیف ها"
        Me.btnDelSendAll.UseVisualStyleBackColor = False
        '
        'btnDelSend
        '
        Me.btnDelSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelSend.BackColor = System.Drawing.Color.Moccasin
        Me.btnDelSend.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnDelSend.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnDelSend.Location = New System.Drawing.Point(505, 186)
        Me.btnDelSend.MaskType = Component_Library.MaskButton.Type.delete
        Me.btnDelSend.Name = "btnDelSend"
        Me.btnDelSend.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelSend.SchemeColor = Component_Library.MaskButton.Scheme.Rizz
        Me.btnDelSend.Size = New System.Drawing.Size(132, 22)
        Me.btnDelSend.TabIndex = 16
        Me.btnDelSend.Text = "حذف ردیف"
        Me.btnDelSend.UseVisualStyleBackColor = False
        '
        'grdSend
        '
        Me.grdSend.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdSend.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdSend.BackColor = System.Drawing.Color.OldLace
        Me.grdSend.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdSend.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdSend.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.grdSend.CaptionForeColor = System.Drawing.Color.OldLace
        Me.grdSend.CaptionText = "پیام های ارسال شده"
        Me.grdSend.ColumnResize = Component_Library.DataGridControl.Resize.Auto
        Me.grdSend.DataMember = ""
        Me.grdSend.FlatMode = True
        Me.grdSend.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grdSend.GridLineColor = System.Drawing.Color.Tan
        Me.grdSend.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.grdSend.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grdSend.HeaderFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.grdSend.HeaderForeColor = System.Drawing.Color.White
        Me.grdSend.LinkColor = System.Drawing.Color.Teal
        Me.grdSend.Location = New System.Drawing.Point(0, 0)
        Me.grdSend.MoveWithEnter = False
        Me.grdSend.Name = "grdSend"
        Me.grdSend.ParentRowsBackColor = System.Drawing.Color.Gainsboro
        Me.grdSend.ParentRowsForeColor = System.Drawing.Color.MidnightBlue
        Me.grdSend.ReadOnly = True
        Me.grdSend.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdSend.RowHeaderWidth = 16
        Me.grdSend.SchemeColor = Component_Library.DataGridControl.Scheme.Bej
        Me.grdSend.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grdSend.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdSend.SetColumnSize = Component_Library.DataGridControl.Collapse.All
        Me.grdSend.Size = New System.Drawing.Size(637, 170)
        Me.grdSend.TabIndex = 12
        Me.grdSend.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl3})
        Me.grdSend.Tip = True
        '
        'DataGridTableStyleControl3
        '
        Me.DataGridTableStyleControl3.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.DataGridTableStyleControl3.BackColor = System.Drawing.Color.LemonChiffon
        Me.DataGridTableStyleControl3.DataGrid = Me.grdSend
        Me.DataGridTableStyleControl3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.DataGridTableStyleControl3.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colDate1, Me.colTime1, Me.colTel1, Me.colTxt1, Me.colType1})
        Me.DataGridTableStyleControl3.GridLineColor = System.Drawing.Color.Khaki
        Me.DataGridTableStyleControl3.HeaderBackColor = System.Drawing.Color.Sienna
        Me.DataGridTableStyleControl3.HeaderForeColor = System.Drawing.Color.PapayaWhip
        Me.DataGridTableStyleControl3.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl3.RowHeaderWidth = 16
        Me.DataGridTableStyleControl3.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Milky
        Me.DataGridTableStyleControl3.SelectionBackColor = System.Drawing.Color.Orange
        Me.DataGridTableStyleControl3.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colDate1
        '
        Me.colDate1.Format = ""
        Me.colDate1.FormatInfo = Nothing
        Me.colDate1.HeaderText = "تاریخ"
        Me.colDate1.MappingName = "SendDate"
        Me.colDate1.NullText = ""
        Me.colDate1.Width = 75
        '
        'colTime1
        '
        Me.colTime1.Format = ""
        Me.colTime1.FormatInfo = Nothing
        Me.colTime1.HeaderText = "زمان"
        Me.colTime1.MappingName = "SendTime"
        Me.colTime1.NullText = ""
        Me.colTime1.Width = 75
        '
        'colTel1
        '
        Me.colTel1.Format = ""
        Me.colTel1.FormatInfo = Nothing
        Me.colTel1.HeaderText = "شماره موبایل"
        Me.colTel1.MappingName = "Tel"
        Me.colTel1.NullText = ""
        Me.colTel1.Width = 110
        '
        'colTxt1
        '
        Me.colTxt1.Format = ""
        Me.colTxt1.FormatInfo = Nothing
        Me.colTxt1.HeaderText = "متن پیام"
        Me.colTxt1.MappingName = "txt"
        Me.colTxt1.NullText = ""
        Me.colTxt1.Width = 225
        '
        'colType1
        '
        Me.colType1.Format = ""
        Me.colType1.FormatInfo = Nothing
        Me.colType1.HeaderText = "وضعیت"
        Me.colType1.MappingName = "StatusName"
        Me.colType1.NullText = ""
        Me.colType1.Width = 110
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(657, 477)
        Me.TabControl1.TabIndex = 14
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.grdMakeMessage)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(649, 451)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "ایجاد پیام"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtMobile)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtMessage)
        Me.GroupBox1.Controls.Add(Me.txtTime)
        Me.GroupBox1.Controls.Add(Me.btnCreate)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtDate)
        Me.GroupBox1.Controls.Add(Me.chkMobile)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(13, 136)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(623, 117)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ارسال پیام"
        '
        'txtMobile
        '
        Me.txtMobile.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMobile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMobile.Enabled = False
        Me.txtMobile.FlatComboStyle = Component_Library.MaskTextBox.styles.Office
        Me.txtMobile.Location = New System.Drawing.Point(164, 20)
        Me.txtMobile.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtMobile.MaxFixLength = 0
        Me.txtMobile.MaxFloatLength = 0
        Me.txtMobile.MaxLength = 11
        Me.txtMobile.MaxValue = Nothing
        Me.txtMobile.MinValue = Nothing
        Me.txtMobile.MoveWithEnter = False
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.Size = New System.Drawing.Size(218, 21)
        Me.txtMobile.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(388, 57)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 13)
        Me.Label5.TabIndex = 92
        Me.Label5.Text = "زمان:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMessage
        '
        Me.txtMessage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMessage.FlatComboStyle = Component_Library.MaskTextBox.styles.Office
        Me.txtMessage.Location = New System.Drawing.Point(135, 85)
        Me.txtMessage.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtMessage.MaxFixLength = 0
        Me.txtMessage.MaxFloatLength = 0
        Me.txtMessage.MaxValue = Nothing
        Me.txtMessage.MinValue = Nothing
        Me.txtMessage.MoveWithEnter = False
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(409, 21)
        Me.txtMessage.TabIndex = 4
        '
        'txtTime
        '
        Me.txtTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTime.FlatComboStyle = Component_Library.MaskTextBox.styles.Office
        Me.txtTime.Location = New System.Drawing.Point(321, 53)
        Me.txtTime.MaskType = Component_Library.MaskTextBox.Type.HMTime
        Me.txtTime.MaxFixLength = 0
        Me.txtTime.MaxFloatLength = 0
        Me.txtTime.MaxLength = 11
        Me.txtTime.MaxValue = Nothing
        Me.txtTime.MinValue = Nothing
        Me.txtTime.MoveWithEnter = False
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Size = New System.Drawing.Size(61, 21)
        Me.txtTime.TabIndex = 3
        Me.txtTime.Text = "__:__"
        '
        'btnCreate
        '
        Me.btnCreate.BackColor = System.Drawing.Color.Moccasin
        Me.btnCreate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCreate.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnCreate.Location = New System.Drawing.Point(9, 84)
        Me.btnCreate.MaskType = Component_Library.MaskButton.Type.delete
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCreate.SchemeColor = Component_Library.MaskButton.Scheme.Rizz
        Me.btnCreate.Size = New System.Drawing.Size(120, 22)
        Me.btnCreate.TabIndex = 5
        Me.btnCreate.Text = "ایجاد پیام"
        Me.btnCreate.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(548, 57)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 13)
        Me.Label4.TabIndex = 90
        Me.Label4.Text = "تاریخ:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(548, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 88
        Me.Label2.Text = "متن پیام:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDate
        '
        Me.txtDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDate.FlatComboStyle = Component_Library.PopupComboBox.styles.Office
        Me.txtDate.Location = New System.Drawing.Point(439, 52)
        Me.txtDate.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDate.MaxLength = 32767
        Me.txtDate.MoveWithEnter = False
        Me.txtDate.Name = "txtDate"
        Me.txtDate.ReadOnly = False
        Me.txtDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDate.Size = New System.Drawing.Size(100, 23)
        Me.txtDate.TabIndex = 2
        '
        'chkMobile
        '
        Me.chkMobile.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkMobile.AutoSize = True
        Me.chkMobile.ForeColor = System.Drawing.Color.Black
        Me.chkMobile.Location = New System.Drawing.Point(429, 23)
        Me.chkMobile.Name = "chkMobile"
        Me.chkMobile.Size = New System.Drawing.Size(115, 17)
        Me.chkMobile.TabIndex = 0
        Me.chkMobile.Text = "ارسال برای شماره:"
        Me.chkMobile.UseVisualStyleBackColor = True
        '
        'grdMakeMessage
        '
        Me.grdMakeMessage.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdMakeMessage.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdMakeMessage.BackColor = System.Drawing.Color.OldLace
        Me.grdMakeMessage.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdMakeMessage.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdMakeMessage.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.grdMakeMessage.CaptionForeColor = System.Drawing.Color.OldLace
        Me.grdMakeMessage.CaptionText = "اشخاص انتخاب شده"
        Me.grdMakeMessage.ColumnResize = Component_Library.DataGridControl.Resize.Manual
        Me.grdMakeMessage.DataMember = ""
        Me.grdMakeMessage.FlatMode = True
        Me.grdMakeMessage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grdMakeMessage.GridLineColor = System.Drawing.Color.Tan
        Me.grdMakeMessage.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.grdMakeMessage.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grdMakeMessage.HeaderFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.grdMakeMessage.HeaderForeColor = System.Drawing.Color.White
        Me.grdMakeMessage.LinkColor = System.Drawing.Color.Teal
        Me.grdMakeMessage.Location = New System.Drawing.Point(13, 262)
        Me.grdMakeMessage.MoveWithEnter = False
        Me.grdMakeMessage.Name = "grdMakeMessage"
        Me.grdMakeMessage.ParentRowsBackColor = System.Drawing.Color.Gainsboro
        Me.grdMakeMessage.ParentRowsForeColor = System.Drawing.Color.MidnightBlue
        Me.grdMakeMessage.ReadOnly = True
        Me.grdMakeMessage.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdMakeMessage.RowHeaderWidth = 16
        Me.grdMakeMessage.SchemeColor = Component_Library.DataGridControl.Scheme.Bej
        Me.grdMakeMessage.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grdMakeMessage.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdMakeMessage.SetColumnSize = Component_Library.DataGridControl.Collapse.All
        Me.grdMakeMessage.Size = New System.Drawing.Size(623, 176)
        Me.grdMakeMessage.TabIndex = 2
        Me.grdMakeMessage.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        Me.grdMakeMessage.Tip = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.LemonChiffon
        Me.DataGridTableStyleControl1.DataGrid = Me.grdMakeMessage
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colCode, Me.colName, Me.colMobile})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Khaki
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.Sienna
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.PapayaWhip
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Milky
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.Orange
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colCode
        '
        Me.colCode.Format = ""
        Me.colCode.FormatInfo = Nothing
        Me.colCode.HeaderText = "کد شخص"
        Me.colCode.MappingName = "M_Code"
        Me.colCode.NullText = ""
        Me.colCode.Width = 150
        '
        'colName
        '
        Me.colName.Format = ""
        Me.colName.FormatInfo = Nothing
        Me.colName.HeaderText = "نام"
        Me.colName.MappingName = "M_Name"
        Me.colName.NullText = ""
        Me.colName.Width = 236
        '
        'colMobile
        '
        Me.colMobile.Format = ""
        Me.colMobile.FormatInfo = Nothing
        Me.colMobile.HeaderText = "موبایل"
        Me.colMobile.MappingName = "M_Mobil"
        Me.colMobile.NullText = ""
        Me.colMobile.Width = 200
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.SplitContainer1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(649, 451)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "نمایش پیام ها"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'sysMakeMessage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(680, 504)
        Me.Controls.Add(Me.TabControl1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(653, 452)
        Me.Name = "sysMakeMessage"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "ایجاد پیغام"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.grdNotSend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdSend, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.grdMakeMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents grdSend As Component_Library.DataGridControl
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblAcc2 As System.Windows.Forms.Label
    Friend WithEvents txtMoshtariName As System.Windows.Forms.Label
    Friend WithEvents txtMoshtari As Component_Library.PopupComboBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents grdMakeMessage As Component_Library.DataGridControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colMobile As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents btnCreate As Component_Library.MaskButton
    Friend WithEvents txtMessage As Component_Library.MaskTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridTableStyleControl3 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colDate1 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colTime1 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colTel1 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colTxt1 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colType1 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents txtTitleFromGrp As System.Windows.Forms.Label
    Friend WithEvents txtFromGrp As Component_Library.PopupComboBox
    Friend WithEvents txtToGrp As Component_Library.PopupComboBox
    Friend WithEvents txtTitleToGrp As System.Windows.Forms.Label
    Friend WithEvents txtMobile As Component_Library.MaskTextBox
    Friend WithEvents chkMobile As System.Windows.Forms.CheckBox
    Friend WithEvents colCode As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents btnDelNotSendAll As Component_Library.MaskButton
    Friend WithEvents btnDelNotSend As Component_Library.MaskButton
    Friend WithEvents grdNotSend As Component_Library.DataGridControl
    Friend WithEvents btnDelSendAll As Component_Library.MaskButton
    Friend WithEvents btnDelSend As Component_Library.MaskButton
    Friend WithEvents DataGridTableStyleControl2 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colDate As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colTime As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colTel As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colTxt As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colStatus As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtTime As Component_Library.MaskTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDate As Component_Library.PopupComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
