<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgSysChoseYear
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
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnOK = New Component_Library.MaskButton
        Me.txtDateE = New Component_Library.PopupComboBox
        Me.txtDateF = New Component_Library.PopupComboBox
        Me.cmbDaftar = New Component_Library.CustomComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtYear = New System.Windows.Forms.NumericUpDown
        Me.lbl = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmdInsDaftar = New System.Data.SqlClient.SqlCommand
        Me.cmdInsYear = New System.Data.SqlClient.SqlCommand
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbCompanyName = New Component_Library.CustomComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.chkmoveCoding = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        CType(Me.txtYear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.Navy
        Me.btnCancel.Location = New System.Drawing.Point(274, 312)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Exit
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Ocean
        Me.btnCancel.Size = New System.Drawing.Size(93, 23)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnOK.ForeColor = System.Drawing.Color.Navy
        Me.btnOK.Location = New System.Drawing.Point(372, 312)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.Ok
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Ocean
        Me.btnOK.Size = New System.Drawing.Size(93, 23)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "تایید"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'txtDateE
        '
        Me.txtDateE.FlatComboStyle = Component_Library.PopupComboBox.styles.Ocean
        Me.txtDateE.Font = New System.Drawing.Font("B Mitra", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtDateE.Location = New System.Drawing.Point(259, 146)
        Me.txtDateE.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateE.MaxLength = 32767
        Me.txtDateE.MoveWithEnter = False
        Me.txtDateE.Name = "txtDateE"
        Me.txtDateE.ReadOnly = False
        Me.txtDateE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDateE.Size = New System.Drawing.Size(100, 32)
        Me.txtDateE.TabIndex = 4
        '
        'txtDateF
        '
        Me.txtDateF.FlatComboStyle = Component_Library.PopupComboBox.styles.Ocean
        Me.txtDateF.Font = New System.Drawing.Font("B Mitra", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtDateF.Location = New System.Drawing.Point(259, 108)
        Me.txtDateF.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateF.MaxLength = 32767
        Me.txtDateF.MoveWithEnter = False
        Me.txtDateF.Name = "txtDateF"
        Me.txtDateF.ReadOnly = False
        Me.txtDateF.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDateF.Size = New System.Drawing.Size(100, 32)
        Me.txtDateF.TabIndex = 3
        '
        'cmbDaftar
        '
        Me.cmbDaftar.FlatComboStyle = Component_Library.CustomComboBox.styles.Flat
        Me.cmbDaftar.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDaftar.Location = New System.Drawing.Point(6, 50)
        Me.cmbDaftar.Name = "cmbDaftar"
        Me.cmbDaftar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbDaftar.Size = New System.Drawing.Size(354, 22)
        Me.cmbDaftar.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(379, 155)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(76, 13)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "تاریخ پایان دوره:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(372, 114)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(85, 13)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "تاریخ شروع دوره:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(399, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "سال مالی:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(411, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "نام دفتر:"
        '
        'txtYear
        '
        Me.txtYear.Font = New System.Drawing.Font("B Mitra", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtYear.Location = New System.Drawing.Point(304, 74)
        Me.txtYear.Maximum = New Decimal(New Integer() {1499, 0, 0, 0})
        Me.txtYear.Minimum = New Decimal(New Integer() {1301, 0, 0, 0})
        Me.txtYear.Name = "txtYear"
        Me.txtYear.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtYear.Size = New System.Drawing.Size(56, 30)
        Me.txtYear.TabIndex = 2
        Me.txtYear.Value = New Decimal(New Integer() {1400, 0, 0, 0})
        '
        'lbl
        '
        Me.lbl.AutoSize = True
        Me.lbl.Location = New System.Drawing.Point(172, 114)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(71, 13)
        Me.lbl.TabIndex = 19
        Me.lbl.Text = "(روز/ماه/سال)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(172, 155)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 13)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "(روز/ماه/سال)"
        '
        'cmdInsDaftar
        '
        Me.cmdInsDaftar.CommandText = "[sys_Ins2Daftar]"
        Me.cmdInsDaftar.CommandType = System.Data.CommandType.StoredProcedure
        Me.cmdInsDaftar.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@name", System.Data.SqlDbType.NVarChar, 30)})
        '
        'cmdInsYear
        '
        Me.cmdInsYear.CommandText = "[sys_Ins2Year]"
        Me.cmdInsYear.CommandType = System.Data.CommandType.StoredProcedure
        Me.cmdInsYear.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@daftar", System.Data.SqlDbType.Int), New System.Data.SqlClient.SqlParameter("@year", System.Data.SqlDbType.Int), New System.Data.SqlClient.SqlParameter("@datef", System.Data.SqlDbType.[Char], 10), New System.Data.SqlClient.SqlParameter("@dateE", System.Data.SqlDbType.[Char], 10), New System.Data.SqlClient.SqlParameter("@Company", System.Data.SqlDbType.Int), New System.Data.SqlClient.SqlParameter("@DBName", System.Data.SqlDbType.NVarChar)})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(390, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(67, 13)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "نام موسسه:"
        '
        'cmbCompanyName
        '
        Me.cmbCompanyName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCompanyName.FlatComboStyle = Component_Library.CustomComboBox.styles.Flat
        Me.cmbCompanyName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCompanyName.Location = New System.Drawing.Point(6, 20)
        Me.cmbCompanyName.MaxLength = 40
        Me.cmbCompanyName.Name = "cmbCompanyName"
        Me.cmbCompanyName.Size = New System.Drawing.Size(354, 22)
        Me.cmbCompanyName.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.chkmoveCoding)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.cmbCompanyName)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.lbl)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtYear)
        Me.GroupBox1.Controls.Add(Me.cmbDaftar)
        Me.GroupBox1.Controls.Add(Me.txtDateF)
        Me.GroupBox1.Controls.Add(Me.txtDateE)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(465, 303)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(57, 268)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(379, 18)
        Me.Label9.TabIndex = 112
        Me.Label9.TabStop = True
        Me.Label9.Text = "( در صورت انتقال کدینگ از سال قبل به سال جدید نباید انتخاب شود )"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(57, 247)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(379, 23)
        Me.Label8.TabIndex = 111
        Me.Label8.TabStop = True
        Me.Label8.Text = "(  با انتخاب این گزینه سال مالی ایجاد شده دارای کد حسابداری میباشد)"
        '
        'chkmoveCoding
        '
        Me.chkmoveCoding.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkmoveCoding.AutoSize = True
        Me.chkmoveCoding.Location = New System.Drawing.Point(75, 225)
        Me.chkmoveCoding.Name = "chkmoveCoding"
        Me.chkmoveCoding.Size = New System.Drawing.Size(378, 17)
        Me.chkmoveCoding.TabIndex = 110
        Me.chkmoveCoding.Text = "سال مالی جدید با کدینگ پیش فرض نرم افزار midevio ایجاد میگردد  (دقت شود)"
        Me.chkmoveCoding.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(74, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(379, 16)
        Me.Label7.TabIndex = 107
        Me.Label7.TabStop = True
        Me.Label7.Text = "توجه  : انتخاب گزینه زیر فقط درسال اول کاربرد دارد"
        '
        'dlgSysChoseYear
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(478, 341)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgSysChoseYear"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ایجاد سال مالی"
        CType(Me.txtYear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents txtDateE As Component_Library.PopupComboBox
    Friend WithEvents txtDateF As Component_Library.PopupComboBox
    Friend WithEvents cmbDaftar As Component_Library.CustomComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtYear As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdInsDaftar As System.Data.SqlClient.SqlCommand
    Friend WithEvents cmdInsYear As System.Data.SqlClient.SqlCommand
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbCompanyName As Component_Library.CustomComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents chkmoveCoding As System.Windows.Forms.CheckBox
End Class
