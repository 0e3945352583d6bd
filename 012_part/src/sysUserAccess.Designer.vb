<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class sysUserAccess
#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.tabpage = New System.Windows.Forms.TabControl
        Me.tpUserList = New System.Windows.Forms.TabPage
        Me.grdUser = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.colUserName = New Component_Library.DataGridRowSelectedColumnControl
        Me.DataGridRowSelectedColumnControl2 = New Component_Library.DataGridRowSelectedColumnControl
        Me.DataGridRowSelectedColumnControl3 = New Component_Library.DataGridRowSelectedColumnControl
        Me.Label4 = New System.Windows.Forms.Label
        Me.tpUserInfo = New System.Windows.Forms.TabPage
        Me.btnNextPage = New Component_Library.MaskButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkListBox = New Component_Library.CheckListBoxControl
        Me.grpUserType = New System.Windows.Forms.GroupBox
        Me.cmbType = New Component_Library.CustomComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtPassword2 = New Component_Library.MaskTextBox
        Me.txtPassword1 = New Component_Library.MaskTextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtUserName = New Component_Library.MaskTextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.grpTime = New System.Windows.Forms.GroupBox
        Me.txtTimeE = New Component_Library.MaskTextBox
        Me.txtTimeF = New Component_Library.MaskTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDateL = New Component_Library.PopupComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.grpAccess = New System.Windows.Forms.GroupBox
        Me.chkAccessDelDB = New System.Windows.Forms.CheckBox
        Me.chkAccessAddDB = New System.Windows.Forms.CheckBox
        Me.chkAccessList = New System.Windows.Forms.CheckBox
        Me.chkAccessDel = New System.Windows.Forms.CheckBox
        Me.chkAccessEdit = New System.Windows.Forms.CheckBox
        Me.chkAccessAdd = New System.Windows.Forms.CheckBox
        Me.chkDeactive = New System.Windows.Forms.CheckBox
        Me.tpUerMenu = New System.Windows.Forms.TabPage
        Me.btnDeSelectAll = New Component_Library.MaskButton
        Me.btnSelectAll = New Component_Library.MaskButton
        Me.btnPrePage = New Component_Library.MaskButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.trvMenu = New Component_Library.TreeViewControl
        Me.btnEdit = New Component_Library.MaskButton
        Me.btnDelete = New Component_Library.MaskButton
        Me.btnNew = New Component_Library.MaskButton
        Me.btnOK = New Component_Library.MaskButton
        Me.btnCancel = New Component_Library.MaskButton
        Me.lblStatus = New System.Windows.Forms.Label
        Me.tabpage.SuspendLayout()
        Me.tpUserList.SuspendLayout()
        CType(Me.grdUser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpUserInfo.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpUserType.SuspendLayout()
        Me.grpTime.SuspendLayout()
        Me.grpAccess.SuspendLayout()
        Me.tpUerMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabpage
        '
        Me.tabpage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabpage.Controls.Add(Me.tpUserList)
        Me.tabpage.Controls.Add(Me.tpUserInfo)
        Me.tabpage.Controls.Add(Me.tpUerMenu)
        Me.tabpage.Location = New System.Drawing.Point(8, 16)
        Me.tabpage.Name = "tabpage"
        Me.tabpage.SelectedIndex = 0
        Me.tabpage.Size = New System.Drawing.Size(616, 440)
        Me.tabpage.TabIndex = 0
        '
        'tpUserList
        '
        Me.tpUserList.BackColor = System.Drawing.SystemColors.Control
        Me.tpUserList.Controls.Add(Me.grdUser)
        Me.tpUserList.Controls.Add(Me.Label4)
        Me.tpUserList.Location = New System.Drawing.Point(4, 22)
        Me.tpUserList.Name = "tpUserList"
        Me.tpUserList.Size = New System.Drawing.Size(608, 414)
        Me.tpUserList.TabIndex = 0
        Me.tpUserList.Text = "انتخاب کاربر"
        '
        'grdUser
        '
        Me.grdUser.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdUser.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdUser.BackColor = System.Drawing.Color.OldLace
        Me.grdUser.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdUser.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.grdUser.CaptionForeColor = System.Drawing.Color.OldLace
        Me.grdUser.CaptionText = "ليست کاربران"
        Me.grdUser.ColumnResize = -1
        Me.grdUser.DataMember = "tblKol"
        Me.grdUser.FlatMode = True
        Me.grdUser.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grdUser.GridLineColor = System.Drawing.Color.Tan
        Me.grdUser.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grdUser.HeaderForeColor = System.Drawing.Color.White
        Me.grdUser.Location = New System.Drawing.Point(14, 48)
        Me.grdUser.MoveWithEnter = False
        Me.grdUser.Name = "grdUser"
        Me.grdUser.ReadOnly = True
        Me.grdUser.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdUser.RowHeaderWidth = 16
        Me.grdUser.SchemeColor = Component_Library.DataGridControl.Scheme.ORANGE
        Me.grdUser.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grdUser.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdUser.SetColumnSize = 0
        Me.grdUser.Size = New System.Drawing.Size(582, 351)
        Me.grdUser.TabIndex = 0
        Me.grdUser.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        Me.grdUser.Tip = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AllowSorting = False
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.LemonChiffon
        Me.DataGridTableStyleControl1.DataGrid = Me.grdUser
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colUserName, Me.DataGridRowSelectedColumnControl2, Me.DataGridRowSelectedColumnControl3})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Khaki
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.Sienna
        Me.DataGridTableStyleControl1.HeaderFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.PapayaWhip
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl1.MappingName = "User"
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.BROWN
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.Orange
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colUserName
        '
        Me.colUserName.Format = ""
        Me.colUserName.FormatInfo = Nothing
        Me.colUserName.HeaderText = "نام کاربر"
        Me.colUserName.MappingName = "U_Name"
        Me.colUserName.Width = 174
        '
        'DataGridRowSelectedColumnControl2
        '
        Me.DataGridRowSelectedColumnControl2.Format = ""
        Me.DataGridRowSelectedColumnControl2.FormatInfo = Nothing
        Me.DataGridRowSelectedColumnControl2.HeaderText = "نوع کاربر"
        Me.DataGridRowSelectedColumnControl2.MappingName = "U_KindName"
        Me.DataGridRowSelectedColumnControl2.Width = 99
        '
        'DataGridRowSelectedColumnControl3
        '
        Me.DataGridRowSelectedColumnControl3.Format = ""
        Me.DataGridRowSelectedColumnControl3.FormatInfo = Nothing
        Me.DataGridRowSelectedColumnControl3.HeaderText = "فعال / غير فعال"
        Me.DataGridRowSelectedColumnControl3.MappingName = "U_ActiveName"
        Me.DataGridRowSelectedColumnControl3.Width = 272
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Chocolate
        Me.Label4.Location = New System.Drawing.Point(28, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(571, 16)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "از ليست زير برای دادن و يا گرفتن دسترسی به کاربران و تغيير کلمه عبور و ساير مشخ" & _
            "صات استفاده کنيد."
        '
        'tpUserInfo
        '
        Me.tpUserInfo.AutoScroll = True
        Me.tpUserInfo.Controls.Add(Me.btnNextPage)
        Me.tpUserInfo.Controls.Add(Me.GroupBox1)
        Me.tpUserInfo.Controls.Add(Me.grpUserType)
        Me.tpUserInfo.Controls.Add(Me.grpTime)
        Me.tpUserInfo.Controls.Add(Me.grpAccess)
        Me.tpUserInfo.Location = New System.Drawing.Point(4, 22)
        Me.tpUserInfo.Name = "tpUserInfo"
        Me.tpUserInfo.Size = New System.Drawing.Size(608, 414)
        Me.tpUserInfo.TabIndex = 2
        Me.tpUserInfo.Text = "تعيين نوع کاربری"
        '
        'btnNextPage
        '
        Me.btnNextPage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNextPage.BackColor = System.Drawing.Color.Moccasin
        Me.btnNextPage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnNextPage.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnNextPage.Location = New System.Drawing.Point(477, 380)
        Me.btnNextPage.MaskType = Component_Library.MaskButton.Type.None
        Me.btnNextPage.Name = "btnNextPage"
        Me.btnNextPage.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnNextPage.SchemeColor = Component_Library.MaskButton.Scheme.BROWN
        Me.btnNextPage.Size = New System.Drawing.Size(120, 23)
        Me.btnNextPage.TabIndex = 17
        Me.btnNextPage.Text = "اسامی منوها "
        Me.btnNextPage.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.chkListBox)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(16, 267)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(224, 95)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "دسترسي به شرکت ها:"
        '
        'chkListBox
        '
        Me.chkListBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkListBox.Location = New System.Drawing.Point(10, 33)
        Me.chkListBox.MaxSelectedItems = 200
        Me.chkListBox.Name = "chkListBox"
        Me.chkListBox.Size = New System.Drawing.Size(202, 20)
        Me.chkListBox.TabIndex = 18
        '
        'grpUserType
        '
        Me.grpUserType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpUserType.Controls.Add(Me.cmbType)
        Me.grpUserType.Controls.Add(Me.Label13)
        Me.grpUserType.Controls.Add(Me.txtPassword2)
        Me.grpUserType.Controls.Add(Me.txtPassword1)
        Me.grpUserType.Controls.Add(Me.Label14)
        Me.grpUserType.Controls.Add(Me.Label15)
        Me.grpUserType.Controls.Add(Me.txtUserName)
        Me.grpUserType.Controls.Add(Me.Label16)
        Me.grpUserType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.grpUserType.Location = New System.Drawing.Point(246, 19)
        Me.grpUserType.Name = "grpUserType"
        Me.grpUserType.Size = New System.Drawing.Size(351, 192)
        Me.grpUserType.TabIndex = 0
        Me.grpUserType.TabStop = False
        Me.grpUserType.Text = "تعيين نوع کاربری"
        '
        'cmbType
        '
        Me.cmbType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbType.FlatComboStyle = Component_Library.CustomComboBox.styles.SILVER
        Me.cmbType.Items.AddRange(New Object() {"کاربر", "کاربر ارشد", "مدير ارشد", "ميهمان"})
        Me.cmbType.Location = New System.Drawing.Point(36, 137)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Size = New System.Drawing.Size(219, 21)
        Me.cmbType.TabIndex = 3
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(261, 140)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 13)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "نوع کابر : "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPassword2
        '
        Me.txtPassword2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPassword2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPassword2.FlatComboStyle = Component_Library.MaskTextBox.styles.SILVER
        Me.txtPassword2.Location = New System.Drawing.Point(36, 103)
        Me.txtPassword2.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtPassword2.MaxFixLength = 0
        Me.txtPassword2.MaxFloatLength = 0
        Me.txtPassword2.MaxLength = 30
        Me.txtPassword2.MaxValue = Nothing
        Me.txtPassword2.MinValue = Nothing
        Me.txtPassword2.MoveWithEnter = False
        Me.txtPassword2.Name = "txtPassword2"
        Me.txtPassword2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword2.Size = New System.Drawing.Size(219, 21)
        Me.txtPassword2.TabIndex = 2
        '
        'txtPassword1
        '
        Me.txtPassword1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPassword1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPassword1.FlatComboStyle = Component_Library.MaskTextBox.styles.SILVER
        Me.txtPassword1.Location = New System.Drawing.Point(36, 71)
        Me.txtPassword1.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtPassword1.MaxFixLength = 0
        Me.txtPassword1.MaxFloatLength = 0
        Me.txtPassword1.MaxLength = 30
        Me.txtPassword1.MaxValue = Nothing
        Me.txtPassword1.MinValue = Nothing
        Me.txtPassword1.MoveWithEnter = False
        Me.txtPassword1.Name = "txtPassword1"
        Me.txtPassword1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword1.Size = New System.Drawing.Size(219, 21)
        Me.txtPassword1.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(260, 107)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(83, 13)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "تکرار کلمه عبور :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(261, 74)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(59, 13)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "کلمه عبور :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserName
        '
        Me.txtUserName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUserName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUserName.FlatComboStyle = Component_Library.MaskTextBox.styles.SILVER
        Me.txtUserName.Location = New System.Drawing.Point(36, 38)
        Me.txtUserName.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtUserName.MaxFixLength = 0
        Me.txtUserName.MaxFloatLength = 0
        Me.txtUserName.MaxLength = 20
        Me.txtUserName.MaxValue = Nothing
        Me.txtUserName.MinValue = Nothing
        Me.txtUserName.MoveWithEnter = False
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(219, 21)
        Me.txtUserName.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(261, 41)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(50, 13)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = "نام کاربر :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpTime
        '
        Me.grpTime.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpTime.Controls.Add(Me.txtTimeE)
        Me.grpTime.Controls.Add(Me.txtTimeF)
        Me.grpTime.Controls.Add(Me.Label3)
        Me.grpTime.Controls.Add(Me.Label2)
        Me.grpTime.Controls.Add(Me.txtDateL)
        Me.grpTime.Controls.Add(Me.Label10)
        Me.grpTime.Controls.Add(Me.Label11)
        Me.grpTime.Controls.Add(Me.Label12)
        Me.grpTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.grpTime.Location = New System.Drawing.Point(246, 219)
        Me.grpTime.Name = "grpTime"
        Me.grpTime.Size = New System.Drawing.Size(351, 143)
        Me.grpTime.TabIndex = 1
        Me.grpTime.TabStop = False
        Me.grpTime.Text = "زمان استفاده از سيستم"
        '
        'txtTimeE
        '
        Me.txtTimeE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTimeE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTimeE.FlatComboStyle = Component_Library.MaskTextBox.styles.SILVER
        Me.txtTimeE.Location = New System.Drawing.Point(155, 62)
        Me.txtTimeE.MaskType = Component_Library.MaskTextBox.Type.HMTime
        Me.txtTimeE.MaxFixLength = 0
        Me.txtTimeE.MaxFloatLength = 0
        Me.txtTimeE.MaxLength = 6
        Me.txtTimeE.MaxValue = Nothing
        Me.txtTimeE.MinValue = Nothing
        Me.txtTimeE.MoveWithEnter = False
        Me.txtTimeE.Name = "txtTimeE"
        Me.txtTimeE.Size = New System.Drawing.Size(49, 21)
        Me.txtTimeE.TabIndex = 1
        Me.txtTimeE.Text = "__:__"
        '
        'txtTimeF
        '
        Me.txtTimeF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTimeF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTimeF.FlatComboStyle = Component_Library.MaskTextBox.styles.SILVER
        Me.txtTimeF.Location = New System.Drawing.Point(155, 32)
        Me.txtTimeF.MaskType = Component_Library.MaskTextBox.Type.HMTime
        Me.txtTimeF.MaxFixLength = 0
        Me.txtTimeF.MaxFloatLength = 0
        Me.txtTimeF.MaxLength = 6
        Me.txtTimeF.MaxValue = Nothing
        Me.txtTimeF.MinValue = Nothing
        Me.txtTimeF.MoveWithEnter = False
        Me.txtTimeF.Name = "txtTimeF"
        Me.txtTimeF.Size = New System.Drawing.Size(49, 21)
        Me.txtTimeF.TabIndex = 0
        Me.txtTimeF.Text = "__:__"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 7.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(77, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "(دقيقه:ساعت)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 7.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(77, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "(دقيقه:ساعت)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDateL
        '
        Me.txtDateL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateL.FlatComboStyle = Component_Library.PopupComboBox.styles.SILVER
        Me.txtDateL.Location = New System.Drawing.Point(94, 94)
        Me.txtDateL.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateL.MaxLength = 32767
        Me.txtDateL.MoveWithEnter = False
        Me.txtDateL.Name = "txtDateL"
        Me.txtDateL.ReadOnly = False
        Me.txtDateL.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDateL.Size = New System.Drawing.Size(110, 23)
        Me.txtDateL.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(209, 98)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(105, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "تاريخ غير فعال شدن :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(209, 66)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(74, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "ساعت خاتمه :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(209, 36)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(76, 13)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "ساعت شروع :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpAccess
        '
        Me.grpAccess.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpAccess.Controls.Add(Me.chkAccessDelDB)
        Me.grpAccess.Controls.Add(Me.chkAccessAddDB)
        Me.grpAccess.Controls.Add(Me.chkAccessList)
        Me.grpAccess.Controls.Add(Me.chkAccessDel)
        Me.grpAccess.Controls.Add(Me.chkAccessEdit)
        Me.grpAccess.Controls.Add(Me.chkAccessAdd)
        Me.grpAccess.Controls.Add(Me.chkDeactive)
        Me.grpAccess.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.grpAccess.Location = New System.Drawing.Point(16, 19)
        Me.grpAccess.Name = "grpAccess"
        Me.grpAccess.Size = New System.Drawing.Size(224, 242)
        Me.grpAccess.TabIndex = 2
        Me.grpAccess.TabStop = False
        Me.grpAccess.Text = "تعيين اختیارات کاربر"
        '
        'chkAccessDelDB
        '
        Me.chkAccessDelDB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAccessDelDB.AutoSize = True
        Me.chkAccessDelDB.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkAccessDelDB.ForeColor = System.Drawing.Color.Black
        Me.chkAccessDelDB.Location = New System.Drawing.Point(72, 180)
        Me.chkAccessDelDB.Name = "chkAccessDelDB"
        Me.chkAccessDelDB.Size = New System.Drawing.Size(130, 18)
        Me.chkAccessDelDB.TabIndex = 5
        Me.chkAccessDelDB.Text = "اجازه حذف سال مالی"
        '
        'chkAccessAddDB
        '
        Me.chkAccessAddDB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAccessAddDB.AutoSize = True
        Me.chkAccessAddDB.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkAccessAddDB.ForeColor = System.Drawing.Color.Black
        Me.chkAccessAddDB.Location = New System.Drawing.Point(74, 156)
        Me.chkAccessAddDB.Name = "chkAccessAddDB"
        Me.chkAccessAddDB.Size = New System.Drawing.Size(128, 18)
        Me.chkAccessAddDB.TabIndex = 4
        Me.chkAccessAddDB.Text = "اجازه ایجاد سال مالی"
        '
        'chkAccessList
        '
        Me.chkAccessList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAccessList.AutoSize = True
        Me.chkAccessList.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkAccessList.ForeColor = System.Drawing.Color.Black
        Me.chkAccessList.Location = New System.Drawing.Point(115, 120)
        Me.chkAccessList.Name = "chkAccessList"
        Me.chkAccessList.Size = New System.Drawing.Size(87, 18)
        Me.chkAccessList.TabIndex = 3
        Me.chkAccessList.Text = "اجازه گزارش"
        '
        'chkAccessDel
        '
        Me.chkAccessDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAccessDel.AutoSize = True
        Me.chkAccessDel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkAccessDel.ForeColor = System.Drawing.Color.Black
        Me.chkAccessDel.Location = New System.Drawing.Point(122, 93)
        Me.chkAccessDel.Name = "chkAccessDel"
        Me.chkAccessDel.Size = New System.Drawing.Size(80, 18)
        Me.chkAccessDel.TabIndex = 2
        Me.chkAccessDel.Text = "اجازه حذف"
        '
        'chkAccessEdit
        '
        Me.chkAccessEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAccessEdit.AutoSize = True
        Me.chkAccessEdit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkAccessEdit.ForeColor = System.Drawing.Color.Black
        Me.chkAccessEdit.Location = New System.Drawing.Point(112, 66)
        Me.chkAccessEdit.Name = "chkAccessEdit"
        Me.chkAccessEdit.Size = New System.Drawing.Size(90, 18)
        Me.chkAccessEdit.TabIndex = 1
        Me.chkAccessEdit.Text = "اجازه ويرايش"
        '
        'chkAccessAdd
        '
        Me.chkAccessAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAccessAdd.AutoSize = True
        Me.chkAccessAdd.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkAccessAdd.ForeColor = System.Drawing.Color.Black
        Me.chkAccessAdd.Location = New System.Drawing.Point(115, 38)
        Me.chkAccessAdd.Name = "chkAccessAdd"
        Me.chkAccessAdd.Size = New System.Drawing.Size(87, 18)
        Me.chkAccessAdd.TabIndex = 0
        Me.chkAccessAdd.Text = "اجازه افزودن"
        '
        'chkDeactive
        '
        Me.chkDeactive.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDeactive.AutoSize = True
        Me.chkDeactive.ForeColor = System.Drawing.Color.Black
        Me.chkDeactive.Location = New System.Drawing.Point(89, 213)
        Me.chkDeactive.Name = "chkDeactive"
        Me.chkDeactive.Size = New System.Drawing.Size(113, 17)
        Me.chkDeactive.TabIndex = 6
        Me.chkDeactive.Text = "کاربر غير فعال شود"
        '
        'tpUerMenu
        '
        Me.tpUerMenu.Controls.Add(Me.btnDeSelectAll)
        Me.tpUerMenu.Controls.Add(Me.btnSelectAll)
        Me.tpUerMenu.Controls.Add(Me.btnPrePage)
        Me.tpUerMenu.Controls.Add(Me.Label1)
        Me.tpUerMenu.Controls.Add(Me.trvMenu)
        Me.tpUerMenu.Location = New System.Drawing.Point(4, 22)
        Me.tpUerMenu.Name = "tpUerMenu"
        Me.tpUerMenu.Size = New System.Drawing.Size(608, 414)
        Me.tpUerMenu.TabIndex = 3
        Me.tpUerMenu.Text = "دسترسي در منو"
        '
        'btnDeSelectAll
        '
        Me.btnDeSelectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDeSelectAll.BackColor = System.Drawing.Color.Moccasin
        Me.btnDeSelectAll.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnDeSelectAll.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnDeSelectAll.Location = New System.Drawing.Point(126, 380)
        Me.btnDeSelectAll.MaskType = Component_Library.MaskButton.Type.None
        Me.btnDeSelectAll.Name = "btnDeSelectAll"
        Me.btnDeSelectAll.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDeSelectAll.SchemeColor = Component_Library.MaskButton.Scheme.BROWN
        Me.btnDeSelectAll.Size = New System.Drawing.Size(110, 23)
        Me.btnDeSelectAll.TabIndex = 20
        Me.btnDeSelectAll.Text = "پاک کردن همه"
        Me.btnDeSelectAll.UseVisualStyleBackColor = False
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSelectAll.BackColor = System.Drawing.Color.Moccasin
        Me.btnSelectAll.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnSelectAll.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnSelectAll.Location = New System.Drawing.Point(10, 380)
        Me.btnSelectAll.MaskType = Component_Library.MaskButton.Type.None
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnSelectAll.SchemeColor = Component_Library.MaskButton.Scheme.BROWN
        Me.btnSelectAll.Size = New System.Drawing.Size(110, 23)
        Me.btnSelectAll.TabIndex = 19
        Me.btnSelectAll.Text = "انتخاب همه"
        Me.btnSelectAll.UseVisualStyleBackColor = False
        '
        'btnPrePage
        '
        Me.btnPrePage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrePage.BackColor = System.Drawing.Color.Moccasin
        Me.btnPrePage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnPrePage.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnPrePage.Location = New System.Drawing.Point(504, 380)
        Me.btnPrePage.MaskType = Component_Library.MaskButton.Type.None
        Me.btnPrePage.Name = "btnPrePage"
        Me.btnPrePage.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnPrePage.SchemeColor = Component_Library.MaskButton.Scheme.BROWN
        Me.btnPrePage.Size = New System.Drawing.Size(93, 23)
        Me.btnPrePage.TabIndex = 18
        Me.btnPrePage.Text = "صفحه قبل"
        Me.btnPrePage.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Chocolate
        Me.Label1.Location = New System.Drawing.Point(35, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(565, 16)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "با برداشتن حالت انتخاب از هر يک از گزينه هاي منو، دسترسي براي کاربر در آن قسمت،" & _
            "از بين مي رود :"
        '
        'trvMenu
        '
        Me.trvMenu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trvMenu.CheckBoxes = True
        Me.trvMenu.CheckedParentsChild = True
        Me.trvMenu.Location = New System.Drawing.Point(10, 48)
        Me.trvMenu.Mirrored = True
        Me.trvMenu.Name = "trvMenu"
        Me.trvMenu.ReadOnly = False
        Me.trvMenu.Size = New System.Drawing.Size(590, 319)
        Me.trvMenu.TabIndex = 15
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.BackColor = System.Drawing.Color.Moccasin
        Me.btnEdit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnEdit.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnEdit.Location = New System.Drawing.Point(403, 467)
        Me.btnEdit.MaskType = Component_Library.MaskButton.Type.WARNING
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnEdit.SchemeColor = Component_Library.MaskButton.Scheme.BROWN
        Me.btnEdit.Size = New System.Drawing.Size(112, 23)
        Me.btnEdit.TabIndex = 2
        Me.btnEdit.Text = "ويرايش: Ctrl+Enter"
        Me.btnEdit.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.BackColor = System.Drawing.Color.Moccasin
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnDelete.Location = New System.Drawing.Point(294, 467)
        Me.btnDelete.MaskType = Component_Library.MaskButton.Type.RETURN
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelete.SchemeColor = Component_Library.MaskButton.Scheme.BROWN
        Me.btnDelete.Size = New System.Drawing.Size(104, 23)
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.Text = "حذف: Ctrl+Delete"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNew.BackColor = System.Drawing.Color.Moccasin
        Me.btnNew.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnNew.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnNew.Location = New System.Drawing.Point(520, 467)
        Me.btnNew.MaskType = Component_Library.MaskButton.Type.None
        Me.btnNew.Name = "btnNew"
        Me.btnNew.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnNew.SchemeColor = Component_Library.MaskButton.Scheme.BROWN
        Me.btnNew.Size = New System.Drawing.Size(104, 23)
        Me.btnNew.TabIndex = 1
        Me.btnNew.Text = "کاربر جديد: Insert"
        Me.btnNew.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.Moccasin
        Me.btnOK.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnOK.Location = New System.Drawing.Point(520, 467)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.None
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.BROWN
        Me.btnOK.Size = New System.Drawing.Size(104, 23)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "تاييد"
        Me.btnOK.UseVisualStyleBackColor = False
        Me.btnOK.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.Moccasin
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnCancel.Location = New System.Drawing.Point(408, 467)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.None
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.BROWN
        Me.btnCancel.Size = New System.Drawing.Size(104, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        Me.btnCancel.Visible = False
        '
        'lblStatus
        '
        Me.lblStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblStatus.Location = New System.Drawing.Point(327, 7)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(290, 13)
        Me.lblStatus.TabIndex = 12
        Me.lblStatus.Text = "تعیین نوع کاربری و اختیارات کاربر"
        '
        'sysUserAccess
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(632, 502)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.tabpage)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.Name = "sysUserAccess"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "تعيين رمز و حق دسترسی"
        Me.tabpage.ResumeLayout(False)
        Me.tpUserList.ResumeLayout(False)
        Me.tpUserList.PerformLayout()
        CType(Me.grdUser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpUserInfo.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.grpUserType.ResumeLayout(False)
        Me.grpUserType.PerformLayout()
        Me.grpTime.ResumeLayout(False)
        Me.grpTime.PerformLayout()
        Me.grpAccess.ResumeLayout(False)
        Me.grpAccess.PerformLayout()
        Me.tpUerMenu.ResumeLayout(False)
        Me.tpUerMenu.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents DataGridRowSelectedColumnControl2 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents DataGridRowSelectedColumnControl3 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents grdUser As Component_Library.DataGridControl
    Friend WithEvents btnDelete As Component_Library.MaskButton
    Friend WithEvents btnNew As Component_Library.MaskButton
    Friend WithEvents tpUserList As System.Windows.Forms.TabPage
    Friend WithEvents tabpage As System.Windows.Forms.TabControl
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmbType As Component_Library.CustomComboBox
    Friend WithEvents chkDeactive As System.Windows.Forms.CheckBox
    Friend WithEvents txtPassword2 As Component_Library.MaskTextBox
    Friend WithEvents txtPassword1 As Component_Library.MaskTextBox
    Friend WithEvents txtUserName As Component_Library.MaskTextBox
    Friend WithEvents grpTime As System.Windows.Forms.GroupBox
    Friend WithEvents txtTimeE As Component_Library.MaskTextBox
    Friend WithEvents txtTimeF As Component_Library.MaskTextBox
    Friend WithEvents grpAccess As System.Windows.Forms.GroupBox
    Friend WithEvents chkAccessList As System.Windows.Forms.CheckBox
    Friend WithEvents chkAccessDel As System.Windows.Forms.CheckBox
    Friend WithEvents chkAccessEdit As System.Windows.Forms.CheckBox
    Friend WithEvents chkAccessAdd As System.Windows.Forms.CheckBox
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents colUserName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents btnEdit As Component_Library.MaskButton
    Friend WithEvents txtDateL As Component_Library.PopupComboBox
    Friend WithEvents grpUserType As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents trvMenu As Component_Library.TreeViewControl
    Friend WithEvents tpUserInfo As System.Windows.Forms.TabPage
    Friend WithEvents btnNextPage As Component_Library.MaskButton
    Friend WithEvents tpUerMenu As System.Windows.Forms.TabPage
    Friend WithEvents btnPrePage As Component_Library.MaskButton
    Friend WithEvents chkListBox As Component_Library.CheckListBoxControl
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents btnDeSelectAll As Component_Library.MaskButton
    Friend WithEvents chkAccessAddDB As System.Windows.Forms.CheckBox
    Friend WithEvents chkAccessDelDB As System.Windows.Forms.CheckBox
    Friend WithEvents btnSelectAll As Component_Library.MaskButton

#End Region

End Class
