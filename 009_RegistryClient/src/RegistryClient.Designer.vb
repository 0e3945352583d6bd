Partial Class RegistryClient
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents pnlPage4 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Public WithEvents rdbClear As System.Windows.Forms.RadioButton
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    Friend WithEvents Splitter3 As System.Windows.Forms.Splitter
    Friend WithEvents Splitter4 As System.Windows.Forms.Splitter
    Friend WithEvents Title As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pnlPage1 As System.Windows.Forms.Panel
    Friend WithEvents pnlPage2 As System.Windows.Forms.Panel
    Friend WithEvents txtSerialNumber1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents pnlPage3 As System.Windows.Forms.Panel
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents pnlPage0 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Public WithEvents rdbTemporary As System.Windows.Forms.RadioButton
    Public WithEvents rdbAlways As System.Windows.Forms.RadioButton
    Friend WithEvents lblFinish As System.Windows.Forms.Label
    Friend WithEvents btnRegister As System.Windows.Forms.Button
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtSerialNumber4 As System.Windows.Forms.TextBox
    Friend WithEvents txtSerialNumber5 As System.Windows.Forms.TextBox
    Friend WithEvents txtSerialNumber3 As System.Windows.Forms.TextBox
    Friend WithEvents txtSerialNumber2 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RegistryClient))
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.Splitter2 = New System.Windows.Forms.Splitter
        Me.Splitter3 = New System.Windows.Forms.Splitter
        Me.Splitter4 = New System.Windows.Forms.Splitter
        Me.Title = New System.Windows.Forms.PictureBox
        Me.btnRegister = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.pnlPage1 = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtSerialNumber5 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtSerialNumber4 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtSerialNumber3 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtSerialNumber2 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtCompanyName = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblFinish = New System.Windows.Forms.Label
        Me.txtSerialNumber1 = New System.Windows.Forms.TextBox
        Me.pnlPage2 = New System.Windows.Forms.Panel
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.lblStatus = New System.Windows.Forms.Label
        Me.pnlPage3 = New System.Windows.Forms.Panel
        Me.lblMessage = New System.Windows.Forms.Label
        Me.pnlPage0 = New System.Windows.Forms.Panel
        Me.rdbClear = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.rdbAlways = New System.Windows.Forms.RadioButton
        Me.rdbTemporary = New System.Windows.Forms.RadioButton
        Me.btnNext = New System.Windows.Forms.Button
        Me.pnlPage4 = New System.Windows.Forms.Panel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        CType(Me.Title, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.pnlPage2.SuspendLayout()
        Me.pnlPage3.SuspendLayout()
        Me.pnlPage0.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlPage4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnCancel.Location = New System.Drawing.Point(360, 356)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(102, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Label1.Location = New System.Drawing.Point(24, 327)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(546, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "_______________________________________________________________"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Label2.Location = New System.Drawing.Point(24, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(546, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "_______________________________________________________________"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Splitter1
        '
        Me.Splitter1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Splitter1.Location = New System.Drawing.Point(0, 0)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 394)
        Me.Splitter1.TabIndex = 5
        Me.Splitter1.TabStop = False
        '
        'Splitter2
        '
        Me.Splitter2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Splitter2.Location = New System.Drawing.Point(589, 0)
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(3, 394)
        Me.Splitter2.TabIndex = 6
        Me.Splitter2.TabStop = False
        '
        'Splitter3
        '
        Me.Splitter3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Splitter3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Splitter3.Location = New System.Drawing.Point(3, 391)
        Me.Splitter3.Name = "Splitter3"
        Me.Splitter3.Size = New System.Drawing.Size(586, 3)
        Me.Splitter3.TabIndex = 7
        Me.Splitter3.TabStop = False
        '
        'Splitter4
        '
        Me.Splitter4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Splitter4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter4.Location = New System.Drawing.Point(3, 0)
        Me.Splitter4.Name = "Splitter4"
        Me.Splitter4.Size = New System.Drawing.Size(586, 3)
        Me.Splitter4.TabIndex = 8
        Me.Splitter4.TabStop = False
        '
        'Title
        '
        Me.Title.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Title.Image = CType(resources.GetObject("Title.Image"), System.Drawing.Image)
        Me.Title.Location = New System.Drawing.Point(10, 8)
        Me.Title.Name = "Title"
        Me.Title.Size = New System.Drawing.Size(572, 21)
        Me.Title.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Title.TabIndex = 9
        Me.Title.TabStop = False
        '
        'btnRegister
        '
        Me.btnRegister.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRegister.BackColor = System.Drawing.SystemColors.Control
        Me.btnRegister.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnRegister.Location = New System.Drawing.Point(464, 356)
        Me.btnRegister.Name = "btnRegister"
        Me.btnRegister.Size = New System.Drawing.Size(102, 23)
        Me.btnRegister.TabIndex = 1
        Me.btnRegister.Text = "ثبت برنامه"
        Me.btnRegister.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(562, 15)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(9, 9)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'pnlPage1
        '
        Me.pnlPage1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlPage1.BackColor = System.Drawing.Color.Transparent
        Me.pnlPage1.Controls.Add(Me.GroupBox2)
        Me.pnlPage1.Controls.Add(Me.txtAddress)
        Me.pnlPage1.Controls.Add(Me.Label12)
        Me.pnlPage1.Controls.Add(Me.txtSerialNumber5)
        Me.pnlPage1.Controls.Add(Me.Label11)
        Me.pnlPage1.Controls.Add(Me.txtSerialNumber4)
        Me.pnlPage1.Controls.Add(Me.Label10)
        Me.pnlPage1.Controls.Add(Me.txtSerialNumber3)
        Me.pnlPage1.Controls.Add(Me.Label9)
        Me.pnlPage1.Controls.Add(Me.txtSerialNumber2)
        Me.pnlPage1.Controls.Add(Me.Label7)
        Me.pnlPage1.Controls.Add(Me.txtCompanyName)
        Me.pnlPage1.Controls.Add(Me.Label8)
        Me.pnlPage1.Controls.Add(Me.txtEmail)
        Me.pnlPage1.Controls.Add(Me.Label5)
        Me.pnlPage1.Controls.Add(Me.txtPhone)
        Me.pnlPage1.Controls.Add(Me.Label3)
        Me.pnlPage1.Controls.Add(Me.Label4)
        Me.pnlPage1.Controls.Add(Me.lblFinish)
        Me.pnlPage1.Controls.Add(Me.txtSerialNumber1)
        Me.pnlPage1.Location = New System.Drawing.Point(24, 72)
        Me.pnlPage1.Name = "pnlPage1"
        Me.pnlPage1.Size = New System.Drawing.Size(560, 271)
        Me.pnlPage1.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(3, 198)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(542, 65)
        Me.GroupBox2.TabIndex = 30
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "توضیحات"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(6, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(524, 19)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "برای دریافت سریال با مهندسی نرم افزار نمونه تماس بگیرید. ( تلفن تماس: 02100000000" & _
            " - 09120000000 )"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.ForeColor = System.Drawing.Color.DarkRed
        Me.Label13.Location = New System.Drawing.Point(66, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(464, 19)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "برای ثبت برنامه می بایست ارتباط با اینترنت برقرار باشد و سپس بر روی کلید ثبت کلی" & _
            "ک نمایید."
        '
        'txtAddress
        '
        Me.txtAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAddress.Location = New System.Drawing.Point(158, 73)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAddress.Size = New System.Drawing.Size(258, 21)
        Me.txtAddress.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.5!)
        Me.Label12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label12.Location = New System.Drawing.Point(420, 76)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 14)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "آدرس شرکت:"
        '
        'txtSerialNumber5
        '
        Me.txtSerialNumber5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSerialNumber5.Location = New System.Drawing.Point(372, 162)
        Me.txtSerialNumber5.MaxLength = 5
        Me.txtSerialNumber5.Name = "txtSerialNumber5"
        Me.txtSerialNumber5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerialNumber5.Size = New System.Drawing.Size(44, 21)
        Me.txtSerialNumber5.TabIndex = 8
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.5!)
        Me.Label11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label11.Location = New System.Drawing.Point(364, 165)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(9, 16)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "-"
        '
        'txtSerialNumber4
        '
        Me.txtSerialNumber4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSerialNumber4.Location = New System.Drawing.Point(319, 162)
        Me.txtSerialNumber4.MaxLength = 5
        Me.txtSerialNumber4.Name = "txtSerialNumber4"
        Me.txtSerialNumber4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerialNumber4.Size = New System.Drawing.Size(44, 21)
        Me.txtSerialNumber4.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.5!)
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.Location = New System.Drawing.Point(311, 165)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(9, 16)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "-"
        '
        'txtSerialNumber3
        '
        Me.txtSerialNumber3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSerialNumber3.Location = New System.Drawing.Point(265, 162)
        Me.txtSerialNumber3.MaxLength = 5
        Me.txtSerialNumber3.Name = "txtSerialNumber3"
        Me.txtSerialNumber3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerialNumber3.Size = New System.Drawing.Size(44, 21)
        Me.txtSerialNumber3.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.5!)
        Me.Label9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label9.Location = New System.Drawing.Point(257, 165)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(9, 16)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "-"
        '
        'txtSerialNumber2
        '
        Me.txtSerialNumber2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSerialNumber2.Location = New System.Drawing.Point(212, 162)
        Me.txtSerialNumber2.MaxLength = 5
        Me.txtSerialNumber2.Name = "txtSerialNumber2"
        Me.txtSerialNumber2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerialNumber2.Size = New System.Drawing.Size(44, 21)
        Me.txtSerialNumber2.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.5!)
        Me.Label7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label7.Location = New System.Drawing.Point(204, 165)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(9, 16)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "-"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCompanyName.Location = New System.Drawing.Point(158, 7)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(258, 21)
        Me.txtCompanyName.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.5!)
        Me.Label8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label8.Location = New System.Drawing.Point(86, 132)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(357, 14)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "( برای ارسال اطلاعات به شما، در مورد نسخه های جدید برنامه و ... )"
        '
        'txtEmail
        '
        Me.txtEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEmail.Location = New System.Drawing.Point(158, 106)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEmail.Size = New System.Drawing.Size(258, 21)
        Me.txtEmail.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.5!)
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(420, 109)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 14)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "آدرس ایمیل:"
        '
        'txtPhone
        '
        Me.txtPhone.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPhone.Location = New System.Drawing.Point(272, 40)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPhone.Size = New System.Drawing.Size(144, 21)
        Me.txtPhone.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.5!)
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(420, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 14)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "شماره تماس:"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.5!)
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Location = New System.Drawing.Point(420, 165)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 14)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "شماره سریال برنامه:"
        '
        'lblFinish
        '
        Me.lblFinish.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFinish.AutoSize = True
        Me.lblFinish.BackColor = System.Drawing.Color.Transparent
        Me.lblFinish.Font = New System.Drawing.Font("Tahoma", 8.5!)
        Me.lblFinish.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblFinish.Location = New System.Drawing.Point(420, 10)
        Me.lblFinish.Name = "lblFinish"
        Me.lblFinish.Size = New System.Drawing.Size(130, 14)
        Me.lblFinish.TabIndex = 16
        Me.lblFinish.Text = "نام شرکت و یا مؤسسه:"
        '
        'txtSerialNumber1
        '
        Me.txtSerialNumber1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSerialNumber1.Location = New System.Drawing.Point(158, 162)
        Me.txtSerialNumber1.MaxLength = 5
        Me.txtSerialNumber1.Name = "txtSerialNumber1"
        Me.txtSerialNumber1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerialNumber1.Size = New System.Drawing.Size(44, 21)
        Me.txtSerialNumber1.TabIndex = 4
        '
        'pnlPage2
        '
        Me.pnlPage2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlPage2.BackColor = System.Drawing.Color.Transparent
        Me.pnlPage2.Controls.Add(Me.ProgressBar1)
        Me.pnlPage2.Controls.Add(Me.lblStatus)
        Me.pnlPage2.Location = New System.Drawing.Point(40, 72)
        Me.pnlPage2.Name = "pnlPage2"
        Me.pnlPage2.Size = New System.Drawing.Size(544, 240)
        Me.pnlPage2.TabIndex = 16
        Me.pnlPage2.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(73, 69)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(377, 17)
        Me.ProgressBar1.TabIndex = 18
        '
        'lblStatus
        '
        Me.lblStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 8.5!)
        Me.lblStatus.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblStatus.Location = New System.Drawing.Point(336, 32)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(192, 16)
        Me.lblStatus.TabIndex = 17
        Me.lblStatus.Text = "برقراری ارتباط با سرور ..."
        '
        'pnlPage3
        '
        Me.pnlPage3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlPage3.BackColor = System.Drawing.Color.Transparent
        Me.pnlPage3.Controls.Add(Me.lblMessage)
        Me.pnlPage3.Location = New System.Drawing.Point(56, 72)
        Me.pnlPage3.Name = "pnlPage3"
        Me.pnlPage3.Size = New System.Drawing.Size(528, 248)
        Me.pnlPage3.TabIndex = 17
        Me.pnlPage3.Visible = False
        '
        'lblMessage
        '
        Me.lblMessage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblMessage.Font = New System.Drawing.Font("Tahoma", 8.5!)
        Me.lblMessage.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblMessage.Location = New System.Drawing.Point(3, 32)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(509, 24)
        Me.lblMessage.TabIndex = 17
        Me.lblMessage.Text = "برنامه با موفقیت ثبت شد!"
        '
        'pnlPage0
        '
        Me.pnlPage0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlPage0.BackColor = System.Drawing.Color.Transparent
        Me.pnlPage0.Controls.Add(Me.rdbClear)
        Me.pnlPage0.Controls.Add(Me.GroupBox1)
        Me.pnlPage0.Controls.Add(Me.rdbAlways)
        Me.pnlPage0.Controls.Add(Me.rdbTemporary)
        Me.pnlPage0.Location = New System.Drawing.Point(9, 75)
        Me.pnlPage0.Name = "pnlPage0"
        Me.pnlPage0.Size = New System.Drawing.Size(576, 268)
        Me.pnlPage0.TabIndex = 18
        '
        'rdbClear
        '
        Me.rdbClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbClear.ForeColor = System.Drawing.Color.MidnightBlue
        Me.rdbClear.Location = New System.Drawing.Point(369, 65)
        Me.rdbClear.Name = "rdbClear"
        Me.rdbClear.Size = New System.Drawing.Size(176, 24)
        Me.rdbClear.TabIndex = 3
        Me.rdbClear.Text = "خروج از حالت ثبت"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(64, 104)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(488, 88)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "توضیحات"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(12, 43)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(464, 40)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "با ثبت موقت، شما می توانید برای مدت محدودی از برنامه استفاده نمائید. ولی در صورت" & _
            "ی که مایل به استفاده دائم از برنامه باشید، باید در هنگام اتصال به اینترنت، آن ر" & _
            "ا ثبت دائم نمایید."
        '
        'rdbAlways
        '
        Me.rdbAlways.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbAlways.ForeColor = System.Drawing.Color.MidnightBlue
        Me.rdbAlways.Location = New System.Drawing.Point(369, 39)
        Me.rdbAlways.Name = "rdbAlways"
        Me.rdbAlways.Size = New System.Drawing.Size(176, 24)
        Me.rdbAlways.TabIndex = 0
        Me.rdbAlways.Text = "ثبت اینترنتی"
        '
        'rdbTemporary
        '
        Me.rdbTemporary.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbTemporary.Checked = True
        Me.rdbTemporary.ForeColor = System.Drawing.Color.MidnightBlue
        Me.rdbTemporary.Location = New System.Drawing.Point(369, 14)
        Me.rdbTemporary.Name = "rdbTemporary"
        Me.rdbTemporary.Size = New System.Drawing.Size(176, 24)
        Me.rdbTemporary.TabIndex = 1
        Me.rdbTemporary.TabStop = True
        Me.rdbTemporary.Text = "ثبت "
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.BackColor = System.Drawing.SystemColors.Control
        Me.btnNext.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnNext.Location = New System.Drawing.Point(463, 355)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(102, 23)
        Me.btnNext.TabIndex = 19
        Me.btnNext.Text = "بعدی"
        Me.btnNext.UseVisualStyleBackColor = False
        '
        'pnlPage4
        '
        Me.pnlPage4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlPage4.BackColor = System.Drawing.Color.Transparent
        Me.pnlPage4.Controls.Add(Me.GroupBox3)
        Me.pnlPage4.Location = New System.Drawing.Point(13, 73)
        Me.pnlPage4.Name = "pnlPage4"
        Me.pnlPage4.Size = New System.Drawing.Size(576, 268)
        Me.pnlPage4.TabIndex = 20
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(16, 19)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(545, 238)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "توضیحات"
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(6, 43)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(527, 64)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = resources.GetString("Label15.Text")
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Location = New System.Drawing.Point(464, 356)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(102, 23)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "ثبت"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'RegistryClient
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(592, 394)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.pnlPage4)
        Me.Controls.Add(Me.pnlPage0)
        Me.Controls.Add(Me.pnlPage1)
        Me.Controls.Add(Me.pnlPage2)
        Me.Controls.Add(Me.pnlPage3)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnRegister)
        Me.Controls.Add(Me.Title)
        Me.Controls.Add(Me.Splitter4)
        Me.Controls.Add(Me.Splitter3)
        Me.Controls.Add(Me.Splitter2)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RegistryClient"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RegistryWizard"
        CType(Me.Title, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPage1.ResumeLayout(False)
        Me.pnlPage1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.pnlPage2.ResumeLayout(False)
        Me.pnlPage3.ResumeLayout(False)
        Me.pnlPage0.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.pnlPage4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
