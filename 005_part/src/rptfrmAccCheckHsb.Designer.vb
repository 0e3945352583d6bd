<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptfrmAccCheckHsb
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
        Me.grpTitle = New System.Windows.Forms.GroupBox
        Me.txtAcc2 = New Component_Library.PopupComboBox
        Me.txtAccName1 = New System.Windows.Forms.Label
        Me.txtAccName2 = New System.Windows.Forms.Label
        Me.lblAcc1 = New System.Windows.Forms.Label
        Me.lblAcc2 = New System.Windows.Forms.Label
        Me.txtAcc1 = New Component_Library.PopupComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkFirst = New System.Windows.Forms.CheckBox
        Me.chkAll = New System.Windows.Forms.CheckBox
        Me.chk1 = New System.Windows.Forms.CheckBox
        Me.chk2 = New System.Windows.Forms.CheckBox
        Me.chk3 = New System.Windows.Forms.CheckBox
        Me.chk4 = New System.Windows.Forms.CheckBox
        Me.chk5 = New System.Windows.Forms.CheckBox
        Me.chk6 = New System.Windows.Forms.CheckBox
        Me.chk7 = New System.Windows.Forms.CheckBox
        Me.chk8 = New System.Windows.Forms.CheckBox
        Me.chk9 = New System.Windows.Forms.CheckBox
        Me.chk0 = New System.Windows.Forms.CheckBox
        Me.grpTitle.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.MistyRose
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnCancel.Location = New System.Drawing.Point(144, 285)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Ghotoli
        Me.btnCancel.Size = New System.Drawing.Size(94, 22)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.MistyRose
        Me.btnOK.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnOK.Location = New System.Drawing.Point(248, 285)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.Report
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Ghotoli
        Me.btnOK.Size = New System.Drawing.Size(94, 22)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = "گزارش"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'grpTitle
        '
        Me.grpTitle.Controls.Add(Me.txtAcc2)
        Me.grpTitle.Controls.Add(Me.txtAccName1)
        Me.grpTitle.Controls.Add(Me.txtAccName2)
        Me.grpTitle.Controls.Add(Me.lblAcc1)
        Me.grpTitle.Controls.Add(Me.lblAcc2)
        Me.grpTitle.Controls.Add(Me.txtAcc1)
        Me.grpTitle.ForeColor = System.Drawing.Color.DarkRed
        Me.grpTitle.Location = New System.Drawing.Point(8, 3)
        Me.grpTitle.Name = "grpTitle"
        Me.grpTitle.Size = New System.Drawing.Size(335, 88)
        Me.grpTitle.TabIndex = 0
        Me.grpTitle.TabStop = False
        '
        'txtAcc2
        '
        Me.txtAcc2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc2.FlatComboStyle = Component_Library.PopupComboBox.styles.Office2003
        Me.txtAcc2.Location = New System.Drawing.Point(179, 52)
        Me.txtAcc2.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtAcc2.MaxLength = 8
        Me.txtAcc2.MoveWithEnter = False
        Me.txtAcc2.Name = "txtAcc2"
        Me.txtAcc2.ReadOnly = False
        Me.txtAcc2.Size = New System.Drawing.Size(82, 23)
        Me.txtAcc2.TabIndex = 1
        '
        'txtAccName1
        '
        Me.txtAccName1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAccName1.BackColor = System.Drawing.Color.FloralWhite
        Me.txtAccName1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAccName1.Enabled = False
        Me.txtAccName1.Location = New System.Drawing.Point(10, 18)
        Me.txtAccName1.Name = "txtAccName1"
        Me.txtAccName1.Size = New System.Drawing.Size(166, 22)
        Me.txtAccName1.TabIndex = 66
        '
        'txtAccName2
        '
        Me.txtAccName2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAccName2.BackColor = System.Drawing.Color.FloralWhite
        Me.txtAccName2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAccName2.Enabled = False
        Me.txtAccName2.Location = New System.Drawing.Point(10, 52)
        Me.txtAccName2.Name = "txtAccName2"
        Me.txtAccName2.Size = New System.Drawing.Size(166, 21)
        Me.txtAccName2.TabIndex = 75
        '
        'lblAcc1
        '
        Me.lblAcc1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAcc1.AutoSize = True
        Me.lblAcc1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAcc1.Location = New System.Drawing.Point(267, 23)
        Me.lblAcc1.Name = "lblAcc1"
        Me.lblAcc1.Size = New System.Drawing.Size(56, 13)
        Me.lblAcc1.TabIndex = 64
        Me.lblAcc1.Text = "کد حساب:"
        '
        'lblAcc2
        '
        Me.lblAcc2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAcc2.AutoSize = True
        Me.lblAcc2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAcc2.Location = New System.Drawing.Point(268, 56)
        Me.lblAcc2.Name = "lblAcc2"
        Me.lblAcc2.Size = New System.Drawing.Size(56, 13)
        Me.lblAcc2.TabIndex = 74
        Me.lblAcc2.Text = "کد شخص:"
        '
        'txtAcc1
        '
        Me.txtAcc1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc1.FlatComboStyle = Component_Library.PopupComboBox.styles.Office2003
        Me.txtAcc1.Location = New System.Drawing.Point(179, 18)
        Me.txtAcc1.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtAcc1.MaxLength = 8
        Me.txtAcc1.MoveWithEnter = True
        Me.txtAcc1.Name = "txtAcc1"
        Me.txtAcc1.ReadOnly = False
        Me.txtAcc1.Size = New System.Drawing.Size(83, 23)
        Me.txtAcc1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtDateFrom)
        Me.GroupBox1.Controls.Add(Me.txtDateTo)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkRed
        Me.GroupBox1.Location = New System.Drawing.Point(8, 223)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(335, 52)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "محدوده تاریخ"
        '
        'txtDateFrom
        '
        Me.txtDateFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Office2003
        Me.txtDateFrom.Location = New System.Drawing.Point(137, 17)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 32767
        Me.txtDateFrom.MoveWithEnter = True
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(80, 23)
        Me.txtDateFrom.TabIndex = 0
        '
        'txtDateTo
        '
        Me.txtDateTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Office2003
        Me.txtDateTo.Location = New System.Drawing.Point(18, 17)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 32767
        Me.txtDateTo.MoveWithEnter = True
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(80, 23)
        Me.txtDateTo.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(104, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 13)
        Me.Label8.TabIndex = 60
        Me.Label8.Text = "تا:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(223, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 13)
        Me.Label9.TabIndex = 58
        Me.Label9.Text = "محدوده تاریخ چک از:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkFirst)
        Me.GroupBox2.Controls.Add(Me.chkAll)
        Me.GroupBox2.Controls.Add(Me.chk1)
        Me.GroupBox2.Controls.Add(Me.chk2)
        Me.GroupBox2.Controls.Add(Me.chk3)
        Me.GroupBox2.Controls.Add(Me.chk4)
        Me.GroupBox2.Controls.Add(Me.chk5)
        Me.GroupBox2.Controls.Add(Me.chk6)
        Me.GroupBox2.Controls.Add(Me.chk7)
        Me.GroupBox2.Controls.Add(Me.chk8)
        Me.GroupBox2.Controls.Add(Me.chk9)
        Me.GroupBox2.Controls.Add(Me.chk0)
        Me.GroupBox2.ForeColor = System.Drawing.Color.DarkRed
        Me.GroupBox2.Location = New System.Drawing.Point(8, 93)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(335, 128)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "وضعیت چک"
        '
        'chkFirst
        '
        Me.chkFirst.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkFirst.AutoSize = True
        Me.chkFirst.ForeColor = System.Drawing.Color.Black
        Me.chkFirst.Location = New System.Drawing.Point(10, 101)
        Me.chkFirst.Name = "chkFirst"
        Me.chkFirst.Size = New System.Drawing.Size(98, 17)
        Me.chkFirst.TabIndex = 11
        Me.chkFirst.Text = "چکهای اول دوره"
        Me.chkFirst.UseVisualStyleBackColor = True
        Me.chkFirst.Visible = False
        '
        'chkAll
        '
        Me.chkAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAll.AutoSize = True
        Me.chkAll.ForeColor = System.Drawing.Color.Black
        Me.chkAll.Location = New System.Drawing.Point(247, 27)
        Me.chkAll.Name = "chkAll"
        Me.chkAll.Size = New System.Drawing.Size(73, 17)
        Me.chkAll.TabIndex = 0
        Me.chkAll.Text = "همه موارد"
        Me.chkAll.UseVisualStyleBackColor = True
        '
        'chk1
        '
        Me.chk1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk1.AutoSize = True
        Me.chk1.ForeColor = System.Drawing.Color.Black
        Me.chk1.Location = New System.Drawing.Point(228, 76)
        Me.chk1.Name = "chk1"
        Me.chk1.Size = New System.Drawing.Size(92, 17)
        Me.chk1.TabIndex = 2
        Me.chk1.Text = "در جریان وصول"
        Me.chk1.UseVisualStyleBackColor = True
        '
        'chk2
        '
        Me.chk2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk2.AutoSize = True
        Me.chk2.ForeColor = System.Drawing.Color.Black
        Me.chk2.Location = New System.Drawing.Point(258, 101)
        Me.chk2.Name = "chk2"
        Me.chk2.Size = New System.Drawing.Size(62, 17)
        Me.chk2.TabIndex = 3
        Me.chk2.Text = "واگذاری"
        Me.chk2.UseVisualStyleBackColor = True
        '
        'chk3
        '
        Me.chk3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk3.AutoSize = True
        Me.chk3.ForeColor = System.Drawing.Color.Black
        Me.chk3.Location = New System.Drawing.Point(147, 27)
        Me.chk3.Name = "chk3"
        Me.chk3.Size = New System.Drawing.Size(65, 17)
        Me.chk3.TabIndex = 4
        Me.chk3.Text = "خرج شد"
        Me.chk3.UseVisualStyleBackColor = True
        '
        'chk4
        '
        Me.chk4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk4.AutoSize = True
        Me.chk4.ForeColor = System.Drawing.Color.Black
        Me.chk4.Location = New System.Drawing.Point(126, 52)
        Me.chk4.Name = "chk4"
        Me.chk4.Size = New System.Drawing.Size(86, 17)
        Me.chk4.TabIndex = 5
        Me.chk4.Text = "برگشت شده"
        Me.chk4.UseVisualStyleBackColor = True
        '
        'chk5
        '
        Me.chk5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk5.AutoSize = True
        Me.chk5.ForeColor = System.Drawing.Color.Black
        Me.chk5.Location = New System.Drawing.Point(136, 76)
        Me.chk5.Name = "chk5"
        Me.chk5.Size = New System.Drawing.Size(76, 17)
        Me.chk5.TabIndex = 6
        Me.chk5.Text = "مرجوع شد"
        Me.chk5.UseVisualStyleBackColor = True
        '
        'chk6
        '
        Me.chk6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk6.AutoSize = True
        Me.chk6.ForeColor = System.Drawing.Color.Black
        Me.chk6.Location = New System.Drawing.Point(116, 101)
        Me.chk6.Name = "chk6"
        Me.chk6.Size = New System.Drawing.Size(96, 17)
        Me.chk6.TabIndex = 7
        Me.chk6.Text = "درجریان پرداخت"
        Me.chk6.UseVisualStyleBackColor = True
        '
        'chk7
        '
        Me.chk7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk7.AutoSize = True
        Me.chk7.ForeColor = System.Drawing.Color.Black
        Me.chk7.Location = New System.Drawing.Point(24, 27)
        Me.chk7.Name = "chk7"
        Me.chk7.Size = New System.Drawing.Size(84, 17)
        Me.chk7.TabIndex = 8
        Me.chk7.Text = "پرداخت شده"
        Me.chk7.UseVisualStyleBackColor = True
        '
        'chk8
        '
        Me.chk8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk8.AutoSize = True
        Me.chk8.ForeColor = System.Drawing.Color.Black
        Me.chk8.Location = New System.Drawing.Point(36, 52)
        Me.chk8.Name = "chk8"
        Me.chk8.Size = New System.Drawing.Size(72, 17)
        Me.chk8.TabIndex = 9
        Me.chk8.Text = "باطل شده"
        Me.chk8.UseVisualStyleBackColor = True
        '
        'chk9
        '
        Me.chk9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk9.AutoSize = True
        Me.chk9.ForeColor = System.Drawing.Color.Black
        Me.chk9.Location = New System.Drawing.Point(8, 76)
        Me.chk9.Name = "chk9"
        Me.chk9.Size = New System.Drawing.Size(100, 17)
        Me.chk9.TabIndex = 10
        Me.chk9.Text = "امانی - تضمینی"
        Me.chk9.UseVisualStyleBackColor = True
        '
        'chk0
        '
        Me.chk0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk0.AutoSize = True
        Me.chk0.ForeColor = System.Drawing.Color.Black
        Me.chk0.Location = New System.Drawing.Point(248, 52)
        Me.chk0.Name = "chk0"
        Me.chk0.Size = New System.Drawing.Size(72, 17)
        Me.chk0.TabIndex = 1
        Me.chk0.Text = "وصول شد"
        Me.chk0.UseVisualStyleBackColor = True
        '
        'rptfrmAccCheckHsb
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(350, 314)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.grpTitle)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rptfrmAccCheckHsb"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "لیست وضعیت و تعداد چکها "
        Me.grpTitle.ResumeLayout(False)
        Me.grpTitle.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents grpTitle As System.Windows.Forms.GroupBox
    Friend WithEvents txtAcc2 As Component_Library.PopupComboBox
    Friend WithEvents txtAccName2 As System.Windows.Forms.Label
    Friend WithEvents lblAcc2 As System.Windows.Forms.Label
    Friend WithEvents txtAcc1 As Component_Library.PopupComboBox
    Friend WithEvents txtAccName1 As System.Windows.Forms.Label
    Friend WithEvents lblAcc1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chk0 As System.Windows.Forms.CheckBox
    Friend WithEvents chk2 As System.Windows.Forms.CheckBox
    Friend WithEvents chk3 As System.Windows.Forms.CheckBox
    Friend WithEvents chk4 As System.Windows.Forms.CheckBox
    Friend WithEvents chk5 As System.Windows.Forms.CheckBox
    Friend WithEvents chk6 As System.Windows.Forms.CheckBox
    Friend WithEvents chk7 As System.Windows.Forms.CheckBox
    Friend WithEvents chk8 As System.Windows.Forms.CheckBox
    Friend WithEvents chk9 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAll As System.Windows.Forms.CheckBox
    Friend WithEvents chk1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkFirst As System.Windows.Forms.CheckBox

End Class
