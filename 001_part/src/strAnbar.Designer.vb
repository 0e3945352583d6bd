<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class strAnbar

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbAcc19 As System.Windows.Forms.Label
    Friend WithEvents txtAcc19 As System.Windows.Forms.Label
    Friend WithEvents cmbAcc22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtAcc22 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtAcc24 As System.Windows.Forms.Label
    Friend WithEvents cmbAcc24 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtAcc9 As System.Windows.Forms.Label
    Friend WithEvents cmbAcc9 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents grpKindHsb As System.Windows.Forms.GroupBox
    Friend WithEvents cmbAcc6 As System.Windows.Forms.Label
    Friend WithEvents txtAcc6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbAcc3 As System.Windows.Forms.Label
    Friend WithEvents txtAcc3 As System.Windows.Forms.Label
    Friend WithEvents txtAcc1 As System.Windows.Forms.Label
    Friend WithEvents cmbAcc1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lable As System.Windows.Forms.Label
    Friend WithEvents txtAcc14 As System.Windows.Forms.Label
    Friend WithEvents cmbAcc14 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents cmbAcc12 As System.Windows.Forms.Label
    Friend WithEvents txtAcc12 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cmbAcc10 As System.Windows.Forms.Label
    Friend WithEvents txtAcc10 As System.Windows.Forms.Label
    Friend WithEvents btnCodeAnbar As Component_Library.MaskButton
    Friend WithEvents tabpage As System.Windows.Forms.TabControl
    Friend WithEvents StatusBar As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel4 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents tpAnbarList As System.Windows.Forms.TabPage
    Friend WithEvents tpAnbarInfo As System.Windows.Forms.TabPage
    Friend WithEvents lbl As System.Windows.Forms.Label
    Friend WithEvents txtName As Component_Library.MaskTextBox
    Friend WithEvents txtCode As Component_Library.MaskTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNameA As Component_Library.MaskTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents grpInf As System.Windows.Forms.GroupBox
    Friend WithEvents chAct As System.Windows.Forms.CheckBox
    Friend WithEvents dvAnbar As System.Data.DataView
    Friend WithEvents cmdIns2Taf As System.Data.SqlClient.SqlCommand
    Friend WithEvents btnNew As Component_Library.MaskButton
    Friend WithEvents btnEdit As Component_Library.MaskButton
    Friend WithEvents btnDelete As Component_Library.MaskButton
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents grdAnbar As Component_Library.DataGridControl
    Friend WithEvents DataGridRowSelectedColumnControl1 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents DataGridRowSelectedColumnControl2 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents DataGridRowSelectedColumnControl3 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents DataGridBoolColumnControl1 As Component_Library.DataGridRowSelectedBoolColumn
    Friend WithEvents DGrdTbSt As Component_Library.DataGridTableStyleControl
    Friend WithEvents txtAcc16 As System.Windows.Forms.Label
    Friend WithEvents cmbAcc16 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbAcc7 As System.Windows.Forms.Label
    Friend WithEvents txtAcc7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtAcc2 As System.Windows.Forms.Label
    Friend WithEvents cmbAcc2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.tabpage = New System.Windows.Forms.TabControl
        Me.tpAnbarList = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cmbAcc19 = New System.Windows.Forms.Label
        Me.txtAcc19 = New System.Windows.Forms.Label
        Me.cmbAcc22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtAcc22 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtAcc2 = New System.Windows.Forms.Label
        Me.cmbAcc2 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtAcc24 = New System.Windows.Forms.Label
        Me.cmbAcc24 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtAcc9 = New System.Windows.Forms.Label
        Me.cmbAcc9 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtAcc16 = New System.Windows.Forms.Label
        Me.cmbAcc16 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtAcc14 = New System.Windows.Forms.Label
        Me.cmbAcc14 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.cmbAcc12 = New System.Windows.Forms.Label
        Me.txtAcc12 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.cmbAcc10 = New System.Windows.Forms.Label
        Me.txtAcc10 = New System.Windows.Forms.Label
        Me.grpKindHsb = New System.Windows.Forms.GroupBox
        Me.cmbAcc7 = New System.Windows.Forms.Label
        Me.txtAcc7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbAcc6 = New System.Windows.Forms.Label
        Me.txtAcc6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbAcc3 = New System.Windows.Forms.Label
        Me.txtAcc3 = New System.Windows.Forms.Label
        Me.txtAcc1 = New System.Windows.Forms.Label
        Me.cmbAcc1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lable = New System.Windows.Forms.Label
        Me.grdAnbar = New Component_Library.DataGridControl
        Me.dvAnbar = New System.Data.DataView
        Me.DGrdTbSt = New Component_Library.DataGridTableStyleControl
        Me.DataGridRowSelectedColumnControl1 = New Component_Library.DataGridRowSelectedColumnControl
        Me.DataGridRowSelectedColumnControl2 = New Component_Library.DataGridRowSelectedColumnControl
        Me.DataGridRowSelectedColumnControl3 = New Component_Library.DataGridRowSelectedColumnControl
        Me.DataGridBoolColumnControl1 = New Component_Library.DataGridRowSelectedBoolColumn
        Me.tpAnbarInfo = New System.Windows.Forms.TabPage
        Me.grpInf = New System.Windows.Forms.GroupBox
        Me.chAct = New System.Windows.Forms.CheckBox
        Me.lbl = New System.Windows.Forms.Label
        Me.txtName = New Component_Library.MaskTextBox
        Me.txtCode = New Component_Library.MaskTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtNameA = New Component_Library.MaskTextBox
        Me.StatusBar = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel4 = New System.Windows.Forms.StatusBarPanel
        Me.cmdIns2Taf = New System.Data.SqlClient.SqlCommand
        Me.btnNew = New Component_Library.MaskButton
        Me.btnEdit = New Component_Library.MaskButton
        Me.btnDelete = New Component_Library.MaskButton
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnOK = New Component_Library.MaskButton
        Me.btnCodeAnbar = New Component_Library.MaskButton
        Me.tabpage.SuspendLayout()
        Me.tpAnbarList.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpKindHsb.SuspendLayout()
        CType(Me.grdAnbar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvAnbar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpAnbarInfo.SuspendLayout()
        Me.grpInf.SuspendLayout()
        CType(Me.StatusBarPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabpage
        '
        Me.tabpage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabpage.Controls.Add(Me.tpAnbarList)
        Me.tabpage.Controls.Add(Me.tpAnbarInfo)
        Me.tabpage.Location = New System.Drawing.Point(8, 16)
        Me.tabpage.Name = "tabpage"
        Me.tabpage.SelectedIndex = 0
        Me.tabpage.Size = New System.Drawing.Size(744, 440)
        Me.tabpage.TabIndex = 0
        '
        'tpAnbarList
        '
        Me.tpAnbarList.BackColor = System.Drawing.SystemColors.Control
        Me.tpAnbarList.Controls.Add(Me.GroupBox3)
        Me.tpAnbarList.Controls.Add(Me.GroupBox2)
        Me.tpAnbarList.Controls.Add(Me.GroupBox1)
        Me.tpAnbarList.Controls.Add(Me.grpKindHsb)
        Me.tpAnbarList.Controls.Add(Me.grdAnbar)
        Me.tpAnbarList.Location = New System.Drawing.Point(4, 22)
        Me.tpAnbarList.Name = "tpAnbarList"
        Me.tpAnbarList.Size = New System.Drawing.Size(736, 414)
        Me.tpAnbarList.TabIndex = 0
        Me.tpAnbarList.Text = "انتخاب انبار"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.GroupBox3.Controls.Add(Me.cmbAcc19)
        Me.GroupBox3.Controls.Add(Me.txtAcc19)
        Me.GroupBox3.Controls.Add(Me.cmbAcc22)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.txtAcc22)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 308)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(365, 99)
        Me.GroupBox3.TabIndex = 77
        Me.GroupBox3.TabStop = False
        '
        'cmbAcc19
        '
        Me.cmbAcc19.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmbAcc19.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.cmbAcc19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cmbAcc19.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbAcc19.ForeColor = System.Drawing.Color.Black
        Me.cmbAcc19.Location = New System.Drawing.Point(159, 19)
        Me.cmbAcc19.Name = "cmbAcc19"
        Me.cmbAcc19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc19.Size = New System.Drawing.Size(78, 21)
        Me.cmbAcc19.TabIndex = 64
        '
        'txtAcc19
        '
        Me.txtAcc19.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.txtAcc19.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAcc19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc19.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc19.Location = New System.Drawing.Point(7, 20)
        Me.txtAcc19.Name = "txtAcc19"
        Me.txtAcc19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc19.Size = New System.Drawing.Size(147, 20)
        Me.txtAcc19.TabIndex = 68
        '
        'cmbAcc22
        '
        Me.cmbAcc22.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmbAcc22.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.cmbAcc22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cmbAcc22.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbAcc22.ForeColor = System.Drawing.Color.Black
        Me.cmbAcc22.Location = New System.Drawing.Point(159, 45)
        Me.cmbAcc22.Name = "cmbAcc22"
        Me.cmbAcc22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc22.Size = New System.Drawing.Size(78, 21)
        Me.cmbAcc22.TabIndex = 61
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(240, 49)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(84, 13)
        Me.Label21.TabIndex = 66
        Me.Label21.Text = " پورسانت فروش:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAcc22
        '
        Me.txtAcc22.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.txtAcc22.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAcc22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc22.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc22.Location = New System.Drawing.Point(7, 45)
        Me.txtAcc22.Name = "txtAcc22"
        Me.txtAcc22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc22.Size = New System.Drawing.Size(147, 19)
        Me.txtAcc22.TabIndex = 62
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(240, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(94, 13)
        Me.Label12.TabIndex = 67
        Me.Label12.Text = " موجودي پايان انبار:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtAcc2)
        Me.GroupBox2.Controls.Add(Me.cmbAcc2)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.txtAcc24)
        Me.GroupBox2.Controls.Add(Me.cmbAcc24)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.txtAcc9)
        Me.GroupBox2.Controls.Add(Me.cmbAcc9)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Location = New System.Drawing.Point(377, 308)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(353, 99)
        Me.GroupBox2.TabIndex = 76
        Me.GroupBox2.TabStop = False
        '
        'txtAcc2
        '
        Me.txtAcc2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc2.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAcc2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc2.Location = New System.Drawing.Point(8, 45)
        Me.txtAcc2.Name = "txtAcc2"
        Me.txtAcc2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc2.Size = New System.Drawing.Size(136, 20)
        Me.txtAcc2.TabIndex = 75
        '
        'cmbAcc2
        '
        Me.cmbAcc2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmbAcc2.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.cmbAcc2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cmbAcc2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbAcc2.ForeColor = System.Drawing.Color.Black
        Me.cmbAcc2.Location = New System.Drawing.Point(148, 45)
        Me.cmbAcc2.Name = "cmbAcc2"
        Me.cmbAcc2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc2.Size = New System.Drawing.Size(78, 21)
        Me.cmbAcc2.TabIndex = 73
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(231, 49)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 13)
        Me.Label8.TabIndex = 74
        Me.Label8.Text = "پورسانت خرید:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAcc24
        '
        Me.txtAcc24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc24.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAcc24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc24.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc24.Location = New System.Drawing.Point(8, 71)
        Me.txtAcc24.Name = "txtAcc24"
        Me.txtAcc24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc24.Size = New System.Drawing.Size(136, 20)
        Me.txtAcc24.TabIndex = 72
        '
        'cmbAcc24
        '
        Me.cmbAcc24.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmbAcc24.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.cmbAcc24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cmbAcc24.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbAcc24.ForeColor = System.Drawing.Color.Black
        Me.cmbAcc24.Location = New System.Drawing.Point(148, 71)
        Me.cmbAcc24.Name = "cmbAcc24"
        Me.cmbAcc24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc24.Size = New System.Drawing.Size(78, 21)
        Me.cmbAcc24.TabIndex = 70
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(231, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "عملکرد کالا:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAcc9
        '
        Me.txtAcc9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc9.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAcc9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc9.Location = New System.Drawing.Point(8, 20)
        Me.txtAcc9.Name = "txtAcc9"
        Me.txtAcc9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc9.Size = New System.Drawing.Size(136, 19)
        Me.txtAcc9.TabIndex = 69
        '
        'cmbAcc9
        '
        Me.cmbAcc9.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmbAcc9.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.cmbAcc9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cmbAcc9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbAcc9.ForeColor = System.Drawing.Color.Black
        Me.cmbAcc9.Location = New System.Drawing.Point(148, 19)
        Me.cmbAcc9.Name = "cmbAcc9"
        Me.cmbAcc9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc9.Size = New System.Drawing.Size(78, 21)
        Me.cmbAcc9.TabIndex = 63
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(231, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 13)
        Me.Label9.TabIndex = 65
        Me.Label9.Text = " موجودي اوليه انبار:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.GroupBox1.Controls.Add(Me.txtAcc16)
        Me.GroupBox1.Controls.Add(Me.cmbAcc16)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtAcc14)
        Me.GroupBox1.Controls.Add(Me.cmbAcc14)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.cmbAcc12)
        Me.GroupBox1.Controls.Add(Me.txtAcc12)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.cmbAcc10)
        Me.GroupBox1.Controls.Add(Me.txtAcc10)
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox1.Location = New System.Drawing.Point(8, 171)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(364, 135)
        Me.GroupBox1.TabIndex = 75
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "کد حسابداری خروجي های انبار"
        '
        'txtAcc16
        '
        Me.txtAcc16.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAcc16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc16.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc16.Location = New System.Drawing.Point(8, 101)
        Me.txtAcc16.Name = "txtAcc16"
        Me.txtAcc16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc16.Size = New System.Drawing.Size(149, 19)
        Me.txtAcc16.TabIndex = 54
        '
        'cmbAcc16
        '
        Me.cmbAcc16.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmbAcc16.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.cmbAcc16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cmbAcc16.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbAcc16.ForeColor = System.Drawing.Color.Black
        Me.cmbAcc16.Location = New System.Drawing.Point(161, 101)
        Me.cmbAcc16.Name = "cmbAcc16"
        Me.cmbAcc16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc16.Size = New System.Drawing.Size(78, 21)
        Me.cmbAcc16.TabIndex = 53
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(243, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 13)
        Me.Label11.TabIndex = 55
        Me.Label11.Text = "حواله انبار:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAcc14
        '
        Me.txtAcc14.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAcc14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc14.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc14.Location = New System.Drawing.Point(8, 75)
        Me.txtAcc14.Name = "txtAcc14"
        Me.txtAcc14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc14.Size = New System.Drawing.Size(149, 19)
        Me.txtAcc14.TabIndex = 4
        '
        'cmbAcc14
        '
        Me.cmbAcc14.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmbAcc14.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.cmbAcc14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cmbAcc14.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbAcc14.ForeColor = System.Drawing.Color.Black
        Me.cmbAcc14.Location = New System.Drawing.Point(161, 75)
        Me.cmbAcc14.Name = "cmbAcc14"
        Me.cmbAcc14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc14.Size = New System.Drawing.Size(78, 21)
        Me.cmbAcc14.TabIndex = 4
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(243, 78)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(68, 13)
        Me.Label18.TabIndex = 52
        Me.Label18.Text = " مرجوع خريد:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(244, 26)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(60, 13)
        Me.Label24.TabIndex = 43
        Me.Label24.Text = " فروش كالا:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbAcc12
        '
        Me.cmbAcc12.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmbAcc12.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.cmbAcc12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cmbAcc12.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbAcc12.ForeColor = System.Drawing.Color.Black
        Me.cmbAcc12.Location = New System.Drawing.Point(161, 49)
        Me.cmbAcc12.Name = "cmbAcc12"
        Me.cmbAcc12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc12.Size = New System.Drawing.Size(78, 21)
        Me.cmbAcc12.TabIndex = 2
        '
        'txtAcc12
        '
        Me.txtAcc12.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAcc12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc12.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc12.Location = New System.Drawing.Point(8, 49)
        Me.txtAcc12.Name = "txtAcc12"
        Me.txtAcc12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc12.Size = New System.Drawing.Size(149, 19)
        Me.txtAcc12.TabIndex = 2
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(243, 52)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(65, 13)
        Me.Label27.TabIndex = 37
        Me.Label27.Text = " تعديل كسر:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbAcc10
        '
        Me.cmbAcc10.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmbAcc10.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.cmbAcc10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cmbAcc10.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbAcc10.ForeColor = System.Drawing.Color.Black
        Me.cmbAcc10.Location = New System.Drawing.Point(161, 23)
        Me.cmbAcc10.Name = "cmbAcc10"
        Me.cmbAcc10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc10.Size = New System.Drawing.Size(78, 21)
        Me.cmbAcc10.TabIndex = 0
        '
        'txtAcc10
        '
        Me.txtAcc10.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAcc10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc10.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc10.Location = New System.Drawing.Point(8, 23)
        Me.txtAcc10.Name = "txtAcc10"
        Me.txtAcc10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc10.Size = New System.Drawing.Size(149, 19)
        Me.txtAcc10.TabIndex = 0
        '
        'grpKindHsb
        '
        Me.grpKindHsb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKindHsb.Controls.Add(Me.cmbAcc7)
        Me.grpKindHsb.Controls.Add(Me.txtAcc7)
        Me.grpKindHsb.Controls.Add(Me.Label6)
        Me.grpKindHsb.Controls.Add(Me.cmbAcc6)
        Me.grpKindHsb.Controls.Add(Me.txtAcc6)
        Me.grpKindHsb.Controls.Add(Me.Label7)
        Me.grpKindHsb.Controls.Add(Me.cmbAcc3)
        Me.grpKindHsb.Controls.Add(Me.txtAcc3)
        Me.grpKindHsb.Controls.Add(Me.txtAcc1)
        Me.grpKindHsb.Controls.Add(Me.cmbAcc1)
        Me.grpKindHsb.Controls.Add(Me.Label4)
        Me.grpKindHsb.Controls.Add(Me.lable)
        Me.grpKindHsb.ForeColor = System.Drawing.Color.DarkGreen
        Me.grpKindHsb.Location = New System.Drawing.Point(377, 171)
        Me.grpKindHsb.Name = "grpKindHsb"
        Me.grpKindHsb.Size = New System.Drawing.Size(353, 135)
        Me.grpKindHsb.TabIndex = 74
        Me.grpKindHsb.TabStop = False
        Me.grpKindHsb.Text = "کد حسابداری ورودی های انبار"
        '
        'cmbAcc7
        '
        Me.cmbAcc7.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmbAcc7.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.cmbAcc7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cmbAcc7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbAcc7.ForeColor = System.Drawing.Color.Black
        Me.cmbAcc7.Location = New System.Drawing.Point(148, 101)
        Me.cmbAcc7.Name = "cmbAcc7"
        Me.cmbAcc7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc7.Size = New System.Drawing.Size(78, 21)
        Me.cmbAcc7.TabIndex = 55
        '
        'txtAcc7
        '
        Me.txtAcc7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc7.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAcc7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc7.Location = New System.Drawing.Point(8, 101)
        Me.txtAcc7.Name = "txtAcc7"
        Me.txtAcc7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc7.Size = New System.Drawing.Size(135, 19)
        Me.txtAcc7.TabIndex = 57
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(232, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 56
        Me.Label6.Text = "رسید انبار:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbAcc6
        '
        Me.cmbAcc6.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmbAcc6.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.cmbAcc6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cmbAcc6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbAcc6.ForeColor = System.Drawing.Color.Black
        Me.cmbAcc6.Location = New System.Drawing.Point(148, 75)
        Me.cmbAcc6.Name = "cmbAcc6"
        Me.cmbAcc6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc6.Size = New System.Drawing.Size(78, 21)
        Me.cmbAcc6.TabIndex = 5
        '
        'txtAcc6
        '
        Me.txtAcc6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc6.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAcc6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc6.Location = New System.Drawing.Point(8, 75)
        Me.txtAcc6.Name = "txtAcc6"
        Me.txtAcc6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc6.Size = New System.Drawing.Size(135, 19)
        Me.txtAcc6.TabIndex = 54
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(232, 78)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 13)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = " مرجوع فروش:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbAcc3
        '
        Me.cmbAcc3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmbAcc3.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.cmbAcc3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cmbAcc3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbAcc3.ForeColor = System.Drawing.Color.Black
        Me.cmbAcc3.Location = New System.Drawing.Point(148, 49)
        Me.cmbAcc3.Name = "cmbAcc3"
        Me.cmbAcc3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc3.Size = New System.Drawing.Size(78, 21)
        Me.cmbAcc3.TabIndex = 2
        '
        'txtAcc3
        '
        Me.txtAcc3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc3.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAcc3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc3.Location = New System.Drawing.Point(8, 49)
        Me.txtAcc3.Name = "txtAcc3"
        Me.txtAcc3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc3.Size = New System.Drawing.Size(135, 19)
        Me.txtAcc3.TabIndex = 45
        '
        'txtAcc1
        '
        Me.txtAcc1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc1.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAcc1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc1.Location = New System.Drawing.Point(8, 23)
        Me.txtAcc1.Name = "txtAcc1"
        Me.txtAcc1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc1.Size = New System.Drawing.Size(135, 19)
        Me.txtAcc1.TabIndex = 44
        '
        'cmbAcc1
        '
        Me.cmbAcc1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmbAcc1.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.cmbAcc1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cmbAcc1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbAcc1.ForeColor = System.Drawing.Color.Black
        Me.cmbAcc1.Location = New System.Drawing.Point(148, 23)
        Me.cmbAcc1.Name = "cmbAcc1"
        Me.cmbAcc1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc1.Size = New System.Drawing.Size(78, 21)
        Me.cmbAcc1.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(232, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = " خريد كالا:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lable
        '
        Me.lable.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lable.AutoSize = True
        Me.lable.ForeColor = System.Drawing.Color.Black
        Me.lable.Location = New System.Drawing.Point(232, 52)
        Me.lable.Name = "lable"
        Me.lable.Size = New System.Drawing.Size(69, 13)
        Me.lable.TabIndex = 37
        Me.lable.Text = " تعديل اضافه:"
        Me.lable.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grdAnbar
        '
        Me.grdAnbar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdAnbar.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdAnbar.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.grdAnbar.CaptionForeColor = System.Drawing.Color.Honeydew
        Me.grdAnbar.CaptionText = "ليست انبار"
        Me.grdAnbar.ColumnResize = -1
        Me.grdAnbar.DataMember = ""
        Me.grdAnbar.DataSource = Me.dvAnbar
        Me.grdAnbar.FlatMode = True
        Me.grdAnbar.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdAnbar.Location = New System.Drawing.Point(8, 16)
        Me.grdAnbar.MoveWithEnter = False
        Me.grdAnbar.Name = "grdAnbar"
        Me.grdAnbar.RowHeaderWidth = 16
        Me.grdAnbar.SchemeColor = Component_Library.DataGridControl.Scheme.Normal
        Me.grdAnbar.SetColumnSize = 0
        Me.grdAnbar.Size = New System.Drawing.Size(720, 147)
        Me.grdAnbar.TabIndex = 0
        Me.grdAnbar.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DGrdTbSt})
        Me.grdAnbar.Tip = False
        '
        'dvAnbar
        '
        Me.dvAnbar.AllowNew = False
        '
        'DGrdTbSt
        '
        Me.DGrdTbSt.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DGrdTbSt.BackColor = System.Drawing.Color.Honeydew
        Me.DGrdTbSt.DataGrid = Me.grdAnbar
        Me.DGrdTbSt.ForeColor = System.Drawing.Color.DarkGreen
        Me.DGrdTbSt.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridRowSelectedColumnControl1, Me.DataGridRowSelectedColumnControl2, Me.DataGridRowSelectedColumnControl3, Me.DataGridBoolColumnControl1})
        Me.DGrdTbSt.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DGrdTbSt.HeaderBackColor = System.Drawing.Color.Green
        Me.DGrdTbSt.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DGrdTbSt.LinkColor = System.Drawing.Color.Teal
        Me.DGrdTbSt.MappingName = "Anbar"
        Me.DGrdTbSt.ReadOnly = True
        Me.DGrdTbSt.RowHeaderWidth = 16
        Me.DGrdTbSt.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Normal
        Me.DGrdTbSt.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DGrdTbSt.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'DataGridRowSelectedColumnControl1
        '
        Me.DataGridRowSelectedColumnControl1.Format = ""
        Me.DataGridRowSelectedColumnControl1.FormatInfo = Nothing
        Me.DataGridRowSelectedColumnControl1.HeaderText = "كد انبار"
        Me.DataGridRowSelectedColumnControl1.MappingName = "A_Code"
        Me.DataGridRowSelectedColumnControl1.NullText = ""
        Me.DataGridRowSelectedColumnControl1.Width = 71
        '
        'DataGridRowSelectedColumnControl2
        '
        Me.DataGridRowSelectedColumnControl2.Format = ""
        Me.DataGridRowSelectedColumnControl2.FormatInfo = Nothing
        Me.DataGridRowSelectedColumnControl2.HeaderText = "نام انبار"
        Me.DataGridRowSelectedColumnControl2.MappingName = "A_Name"
        Me.DataGridRowSelectedColumnControl2.NullText = ""
        Me.DataGridRowSelectedColumnControl2.Width = 116
        '
        'DataGridRowSelectedColumnControl3
        '
        Me.DataGridRowSelectedColumnControl3.Format = ""
        Me.DataGridRowSelectedColumnControl3.FormatInfo = Nothing
        Me.DataGridRowSelectedColumnControl3.HeaderText = "نام انباردار"
        Me.DataGridRowSelectedColumnControl3.MappingName = "A_NameA"
        Me.DataGridRowSelectedColumnControl3.NullText = ""
        Me.DataGridRowSelectedColumnControl3.Width = 176
        '
        'DataGridBoolColumnControl1
        '
        Me.DataGridBoolColumnControl1.HeaderText = "فعال"
        Me.DataGridBoolColumnControl1.MappingName = "A_Flag"
        Me.DataGridBoolColumnControl1.NullText = ""
        Me.DataGridBoolColumnControl1.NullValue = Nothing
        Me.DataGridBoolColumnControl1.Width = 320
        '
        'tpAnbarInfo
        '
        Me.tpAnbarInfo.Controls.Add(Me.grpInf)
        Me.tpAnbarInfo.Location = New System.Drawing.Point(4, 22)
        Me.tpAnbarInfo.Name = "tpAnbarInfo"
        Me.tpAnbarInfo.Size = New System.Drawing.Size(736, 414)
        Me.tpAnbarInfo.TabIndex = 2
        Me.tpAnbarInfo.Text = "مشخصات انبار"
        '
        'grpInf
        '
        Me.grpInf.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpInf.Controls.Add(Me.chAct)
        Me.grpInf.Controls.Add(Me.lbl)
        Me.grpInf.Controls.Add(Me.txtName)
        Me.grpInf.Controls.Add(Me.txtCode)
        Me.grpInf.Controls.Add(Me.Label2)
        Me.grpInf.Controls.Add(Me.Label14)
        Me.grpInf.Controls.Add(Me.txtNameA)
        Me.grpInf.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.grpInf.ForeColor = System.Drawing.Color.ForestGreen
        Me.grpInf.Location = New System.Drawing.Point(8, 22)
        Me.grpInf.Name = "grpInf"
        Me.grpInf.Size = New System.Drawing.Size(719, 374)
        Me.grpInf.TabIndex = 0
        Me.grpInf.TabStop = False
        Me.grpInf.Text = "مشخصات انبار"
        '
        'chAct
        '
        Me.chAct.AutoSize = True
        Me.chAct.ForeColor = System.Drawing.Color.Black
        Me.chAct.Location = New System.Drawing.Point(25, 85)
        Me.chAct.Name = "chAct"
        Me.chAct.Size = New System.Drawing.Size(107, 17)
        Me.chAct.TabIndex = 3
        Me.chAct.Text = "انبار غيرفعال شود"
        '
        'lbl
        '
        Me.lbl.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lbl.AutoSize = True
        Me.lbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.Location = New System.Drawing.Point(628, 69)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(44, 13)
        Me.lbl.TabIndex = 27
        Me.lbl.Text = "نام انبار:"
        '
        'txtName
        '
        Me.txtName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.FlatComboStyle = Component_Library.MaskTextBox.styles.Normal
        Me.txtName.Location = New System.Drawing.Point(218, 65)
        Me.txtName.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtName.MaxFixLength = 0
        Me.txtName.MaxFloatLength = 0
        Me.txtName.MaxLength = 30
        Me.txtName.MaxValue = Nothing
        Me.txtName.MinValue = Nothing
        Me.txtName.MoveWithEnter = False
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(405, 21)
        Me.txtName.TabIndex = 1
        '
        'txtCode
        '
        Me.txtCode.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.txtCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCode.FlatComboStyle = Component_Library.MaskTextBox.styles.Normal
        Me.txtCode.Location = New System.Drawing.Point(559, 38)
        Me.txtCode.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtCode.MaxFixLength = 0
        Me.txtCode.MaxFloatLength = 0
        Me.txtCode.MaxLength = 2
        Me.txtCode.MaxValue = Nothing
        Me.txtCode.MinValue = Nothing
        Me.txtCode.MoveWithEnter = False
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(64, 21)
        Me.txtCode.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(628, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "كد انبار:"
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(628, 96)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 13)
        Me.Label14.TabIndex = 41
        Me.Label14.Text = "نام انباردار:"
        '
        'txtNameA
        '
        Me.txtNameA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNameA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNameA.FlatComboStyle = Component_Library.MaskTextBox.styles.Normal
        Me.txtNameA.Location = New System.Drawing.Point(218, 92)
        Me.txtNameA.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtNameA.MaxFixLength = 0
        Me.txtNameA.MaxFloatLength = 0
        Me.txtNameA.MaxLength = 40
        Me.txtNameA.MaxValue = Nothing
        Me.txtNameA.MinValue = Nothing
        Me.txtNameA.MoveWithEnter = False
        Me.txtNameA.Name = "txtNameA"
        Me.txtNameA.Size = New System.Drawing.Size(405, 21)
        Me.txtNameA.TabIndex = 2
        '
        'StatusBar
        '
        Me.StatusBar.Location = New System.Drawing.Point(0, 496)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel4})
        Me.StatusBar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StatusBar.ShowPanels = True
        Me.StatusBar.Size = New System.Drawing.Size(760, 22)
        Me.StatusBar.TabIndex = 3
        '
        'StatusBarPanel4
        '
        Me.StatusBarPanel4.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel4.Name = "StatusBarPanel4"
        Me.StatusBarPanel4.Width = 743
        '
        'cmdIns2Taf
        '
        Me.cmdIns2Taf.CommandText = "[acc_Ins2Taf]"
        Me.cmdIns2Taf.CommandType = System.Data.CommandType.StoredProcedure
        Me.cmdIns2Taf.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Grp", System.Data.SqlDbType.Int), New System.Data.SqlClient.SqlParameter("@Kol", System.Data.SqlDbType.[Char]), New System.Data.SqlClient.SqlParameter("@Mon", System.Data.SqlDbType.[Char]), New System.Data.SqlClient.SqlParameter("@Taf", System.Data.SqlDbType.[Char]), New System.Data.SqlClient.SqlParameter("@Name", System.Data.SqlDbType.NVarChar), New System.Data.SqlClient.SqlParameter("@Kind", System.Data.SqlDbType.Int)})
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNew.AutoSize = True
        Me.btnNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnNew.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnNew.Location = New System.Drawing.Point(645, 462)
        Me.btnNew.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnNew.Name = "btnNew"
        Me.btnNew.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnNew.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnNew.Size = New System.Drawing.Size(103, 26)
        Me.btnNew.TabIndex = 17
        Me.btnNew.Text = " جديد: Insert"
        Me.btnNew.UseVisualStyleBackColor = False
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.AutoSize = True
        Me.btnEdit.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnEdit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnEdit.Location = New System.Drawing.Point(502, 462)
        Me.btnEdit.MaskType = Component_Library.MaskButton.Type.Edit
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnEdit.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnEdit.Size = New System.Drawing.Size(141, 26)
        Me.btnEdit.TabIndex = 18
        Me.btnEdit.Text = "ويرايش: Ctrl+Enter"
        Me.btnEdit.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.AutoSize = True
        Me.btnDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnDelete.Location = New System.Drawing.Point(389, 462)
        Me.btnDelete.MaskType = Component_Library.MaskButton.Type.Delete
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelete.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnDelete.Size = New System.Drawing.Size(109, 26)
        Me.btnDelete.TabIndex = 19
        Me.btnDelete.Text = "حذف: Ctrl+Del"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(536, 464)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnCancel.Size = New System.Drawing.Size(104, 23)
        Me.btnCancel.TabIndex = 21
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        Me.btnCancel.Visible = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnOK.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnOK.Location = New System.Drawing.Point(645, 464)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnOK.Size = New System.Drawing.Size(104, 23)
        Me.btnOK.TabIndex = 20
        Me.btnOK.Text = "تاييد"
        Me.btnOK.UseVisualStyleBackColor = False
        Me.btnOK.Visible = False
        '
        'btnCodeAnbar
        '
        Me.btnCodeAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCodeAnbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCodeAnbar.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCodeAnbar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCodeAnbar.Location = New System.Drawing.Point(11, 462)
        Me.btnCodeAnbar.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnCodeAnbar.Name = "btnCodeAnbar"
        Me.btnCodeAnbar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCodeAnbar.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnCodeAnbar.Size = New System.Drawing.Size(133, 27)
        Me.btnCodeAnbar.TabIndex = 23
        Me.btnCodeAnbar.Text = "تعیین کدینگ انبار"
        Me.btnCodeAnbar.UseVisualStyleBackColor = False
        '
        'strAnbar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(760, 518)
        Me.Controls.Add(Me.btnCodeAnbar)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.tabpage)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.Name = "strAnbar"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "معرفي انبار"
        Me.tabpage.ResumeLayout(False)
        Me.tpAnbarList.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpKindHsb.ResumeLayout(False)
        Me.grpKindHsb.PerformLayout()
        CType(Me.grdAnbar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvAnbar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpAnbarInfo.ResumeLayout(False)
        Me.grpInf.ResumeLayout(False)
        Me.grpInf.PerformLayout()
        CType(Me.StatusBarPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
