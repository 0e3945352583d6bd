<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptfrmStrAnbarGardani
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
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbAnbar = New Component_Library.PopupComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rbEndPrice = New System.Windows.Forms.RadioButton
        Me.rbAvgVzn = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rbAll = New System.Windows.Forms.RadioButton
        Me.rbSub = New System.Windows.Forms.RadioButton
        Me.rbAdd = New System.Windows.Forms.RadioButton
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnReport = New Component_Library.MaskButton
        Me.txtAnbar = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtDate = New Component_Library.PopupComboBox
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(180, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "انبار:"
        '
        'cmbAnbar
        '
        Me.cmbAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAnbar.FlatComboStyle = Component_Library.PopupComboBox.styles.Combo
        Me.cmbAnbar.Location = New System.Drawing.Point(119, 15)
        Me.cmbAnbar.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbAnbar.MaxLength = 2
        Me.cmbAnbar.MoveWithEnter = False
        Me.cmbAnbar.Name = "cmbAnbar"
        Me.cmbAnbar.ReadOnly = False
        Me.cmbAnbar.Size = New System.Drawing.Size(61, 23)
        Me.cmbAnbar.TabIndex = 0
        Me.cmbAnbar.Tag = "0"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.rbEndPrice)
        Me.GroupBox2.Controls.Add(Me.rbAvgVzn)
        Me.GroupBox2.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox2.Location = New System.Drawing.Point(110, 48)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(212, 67)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "نوع قيمت"
        '
        'rbEndPrice
        '
        Me.rbEndPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbEndPrice.AutoSize = True
        Me.rbEndPrice.Checked = True
        Me.rbEndPrice.ForeColor = System.Drawing.Color.Black
        Me.rbEndPrice.Location = New System.Drawing.Point(62, 44)
        Me.rbEndPrice.Name = "rbEndPrice"
        Me.rbEndPrice.Size = New System.Drawing.Size(75, 17)
        Me.rbEndPrice.TabIndex = 1
        Me.rbEndPrice.TabStop = True
        Me.rbEndPrice.Text = "آخرين خريد"
        Me.rbEndPrice.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'rbAvgVzn
        '
        Me.rbAvgVzn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbAvgVzn.AutoSize = True
        Me.rbAvgVzn.ForeColor = System.Drawing.Color.Black
        Me.rbAvgVzn.Location = New System.Drawing.Point(52, 22)
        Me.rbAvgVzn.Name = "rbAvgVzn"
        Me.rbAvgVzn.Size = New System.Drawing.Size(85, 17)
        Me.rbAvgVzn.TabIndex = 0
        Me.rbAvgVzn.Text = "ميانگين وزني"
        Me.rbAvgVzn.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.rbAll)
        Me.GroupBox3.Controls.Add(Me.rbSub)
        Me.GroupBox3.Controls.Add(Me.rbAdd)
        Me.GroupBox3.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox3.Location = New System.Drawing.Point(10, 50)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(96, 106)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "نوع ليست"
        '
        'rbAll
        '
        Me.rbAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbAll.AutoSize = True
        Me.rbAll.Checked = True
        Me.rbAll.ForeColor = System.Drawing.Color.Black
        Me.rbAll.Location = New System.Drawing.Point(34, 71)
        Me.rbAll.Name = "rbAll"
        Me.rbAll.Size = New System.Drawing.Size(48, 17)
        Me.rbAll.TabIndex = 2
        Me.rbAll.TabStop = True
        Me.rbAll.Text = "هردو"
        Me.rbAll.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'rbSub
        '
        Me.rbSub.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbSub.AutoSize = True
        Me.rbSub.ForeColor = System.Drawing.Color.Black
        Me.rbSub.Location = New System.Drawing.Point(19, 49)
        Me.rbSub.Name = "rbSub"
        Me.rbSub.Size = New System.Drawing.Size(63, 17)
        Me.rbSub.TabIndex = 1
        Me.rbSub.Text = "كسورات"
        Me.rbSub.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'rbAdd
        '
        Me.rbAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbAdd.AutoSize = True
        Me.rbAdd.ForeColor = System.Drawing.Color.Black
        Me.rbAdd.Location = New System.Drawing.Point(25, 27)
        Me.rbAdd.Name = "rbAdd"
        Me.rbAdd.Size = New System.Drawing.Size(57, 17)
        Me.rbAdd.TabIndex = 0
        Me.rbAdd.Text = "اضافات"
        Me.rbAdd.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(162, 138)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Khaki
        Me.btnCancel.Size = New System.Drawing.Size(78, 23)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnReport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnReport.Location = New System.Drawing.Point(242, 138)
        Me.btnReport.MaskType = Component_Library.MaskButton.Type.Report
        Me.btnReport.Name = "btnReport"
        Me.btnReport.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnReport.SchemeColor = Component_Library.MaskButton.Scheme.Khaki
        Me.btnReport.Size = New System.Drawing.Size(78, 23)
        Me.btnReport.TabIndex = 3
        Me.btnReport.Text = "گزارش"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'txtAnbar
        '
        Me.txtAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAnbar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnbar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAnbar.ForeColor = System.Drawing.Color.Black
        Me.txtAnbar.Location = New System.Drawing.Point(5, 16)
        Me.txtAnbar.Name = "txtAnbar"
        Me.txtAnbar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAnbar.Size = New System.Drawing.Size(111, 20)
        Me.txtAnbar.TabIndex = 64
        Me.txtAnbar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.txtAnbar)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.cmbAnbar)
        Me.GroupBox5.Location = New System.Drawing.Point(110, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(212, 46)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtDate)
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox1.Location = New System.Drawing.Point(10, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(96, 46)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "تاریخ:"
        '
        'txtDate
        '
        Me.txtDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDate.FlatComboStyle = Component_Library.PopupComboBox.styles.Combo
        Me.txtDate.Location = New System.Drawing.Point(2, 17)
        Me.txtDate.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDate.MaxLength = 6
        Me.txtDate.MoveWithEnter = False
        Me.txtDate.Name = "txtDate"
        Me.txtDate.ReadOnly = False
        Me.txtDate.Size = New System.Drawing.Size(80, 23)
        Me.txtDate.TabIndex = 0
        '
        'rptfrmStrAnbarGardani
        '
        Me.AcceptButton = Me.btnReport
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(332, 168)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rptfrmStrAnbarGardani"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "گزارش مغایرت انبارگردانی"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnReport As Component_Library.MaskButton
    Friend WithEvents rbEndPrice As System.Windows.Forms.RadioButton
    Friend WithEvents cmbAnbar As Component_Library.PopupComboBox
    Friend WithEvents rbAvgVzn As System.Windows.Forms.RadioButton
    Friend WithEvents rbAll As System.Windows.Forms.RadioButton
    Friend WithEvents rbSub As System.Windows.Forms.RadioButton
    Friend WithEvents txtAnbar As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents rbAdd As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDate As Component_Library.PopupComboBox
End Class
