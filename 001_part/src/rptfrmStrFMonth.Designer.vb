<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptfrmStrFMonth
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
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnReport = New Component_Library.MaskButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtTitleFromGrp = New System.Windows.Forms.Label
        Me.txtFromGrp = New Component_Library.PopupComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtTitleToGrp = New System.Windows.Forms.Label
        Me.txtToGrp = New Component_Library.PopupComboBox
        Me.txtAnbar = New System.Windows.Forms.Label
        Me.cmbAnbar = New Component_Library.PopupComboBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtMoshtari = New System.Windows.Forms.Label
        Me.cmbMoshtari = New Component_Library.PopupComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rdbMiladi = New System.Windows.Forms.RadioButton
        Me.rdbGhamari = New System.Windows.Forms.RadioButton
        Me.rdbShamsi = New System.Windows.Forms.RadioButton
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(199, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "انبار:"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(99, 235)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Exit
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Style1
        Me.btnCancel.Size = New System.Drawing.Size(76, 22)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnReport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnReport.Location = New System.Drawing.Point(179, 235)
        Me.btnReport.MaskType = Component_Library.MaskButton.Type.Report
        Me.btnReport.Name = "btnReport"
        Me.btnReport.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnReport.SchemeColor = Component_Library.MaskButton.Scheme.Style1
        Me.btnReport.Size = New System.Drawing.Size(77, 22)
        Me.btnReport.TabIndex = 3
        Me.btnReport.Text = "گزارش"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtTitleFromGrp)
        Me.GroupBox1.Controls.Add(Me.txtFromGrp)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtTitleToGrp)
        Me.GroupBox1.Controls.Add(Me.txtToGrp)
        Me.GroupBox1.ForeColor = System.Drawing.Color.LimeGreen
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(252, 87)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "محدوده گروه كالا"
        '
        'txtTitleFromGrp
        '
        Me.txtTitleFromGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleFromGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleFromGrp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleFromGrp.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleFromGrp.Location = New System.Drawing.Point(6, 25)
        Me.txtTitleFromGrp.Name = "txtTitleFromGrp"
        Me.txtTitleFromGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleFromGrp.Size = New System.Drawing.Size(128, 20)
        Me.txtTitleFromGrp.TabIndex = 57
        '
        'txtFromGrp
        '
        Me.txtFromGrp.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtFromGrp.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtFromGrp.Location = New System.Drawing.Point(136, 24)
        Me.txtFromGrp.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtFromGrp.MaxLength = 3
        Me.txtFromGrp.MoveWithEnter = False
        Me.txtFromGrp.Name = "txtFromGrp"
        Me.txtFromGrp.ReadOnly = False
        Me.txtFromGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtFromGrp.Size = New System.Drawing.Size(54, 23)
        Me.txtFromGrp.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(192, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "از گروه:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(192, 57)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "تا گروه:"
        '
        'txtTitleToGrp
        '
        Me.txtTitleToGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleToGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleToGrp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleToGrp.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleToGrp.Location = New System.Drawing.Point(6, 53)
        Me.txtTitleToGrp.Name = "txtTitleToGrp"
        Me.txtTitleToGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleToGrp.Size = New System.Drawing.Size(128, 21)
        Me.txtTitleToGrp.TabIndex = 56
        '
        'txtToGrp
        '
        Me.txtToGrp.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtToGrp.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtToGrp.Location = New System.Drawing.Point(136, 53)
        Me.txtToGrp.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtToGrp.MaxLength = 3
        Me.txtToGrp.MoveWithEnter = False
        Me.txtToGrp.Name = "txtToGrp"
        Me.txtToGrp.ReadOnly = False
        Me.txtToGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtToGrp.Size = New System.Drawing.Size(54, 23)
        Me.txtToGrp.TabIndex = 1
        '
        'txtAnbar
        '
        Me.txtAnbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAnbar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnbar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAnbar.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtAnbar.Location = New System.Drawing.Point(6, 20)
        Me.txtAnbar.Name = "txtAnbar"
        Me.txtAnbar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAnbar.Size = New System.Drawing.Size(128, 21)
        Me.txtAnbar.TabIndex = 57
        '
        'cmbAnbar
        '
        Me.cmbAnbar.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbAnbar.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbAnbar.Location = New System.Drawing.Point(136, 19)
        Me.cmbAnbar.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbAnbar.MaxLength = 2
        Me.cmbAnbar.MoveWithEnter = False
        Me.cmbAnbar.Name = "cmbAnbar"
        Me.cmbAnbar.ReadOnly = False
        Me.cmbAnbar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAnbar.Size = New System.Drawing.Size(54, 23)
        Me.cmbAnbar.TabIndex = 58
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.txtAnbar)
        Me.GroupBox5.Controls.Add(Me.cmbAnbar)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.ForeColor = System.Drawing.Color.LimeGreen
        Me.GroupBox5.Location = New System.Drawing.Point(6, 94)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(250, 47)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "انتخاب انبار"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtMoshtari)
        Me.GroupBox2.Controls.Add(Me.cmbMoshtari)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.ForeColor = System.Drawing.Color.LimeGreen
        Me.GroupBox2.Location = New System.Drawing.Point(6, 143)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(250, 45)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "انتخاب شخص"
        '
        'txtMoshtari
        '
        Me.txtMoshtari.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtMoshtari.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMoshtari.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtMoshtari.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtMoshtari.Location = New System.Drawing.Point(6, 20)
        Me.txtMoshtari.Name = "txtMoshtari"
        Me.txtMoshtari.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMoshtari.Size = New System.Drawing.Size(128, 21)
        Me.txtMoshtari.TabIndex = 57
        '
        'cmbMoshtari
        '
        Me.cmbMoshtari.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbMoshtari.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbMoshtari.Location = New System.Drawing.Point(136, 19)
        Me.cmbMoshtari.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbMoshtari.MaxLength = 2
        Me.cmbMoshtari.MoveWithEnter = False
        Me.cmbMoshtari.Name = "cmbMoshtari"
        Me.cmbMoshtari.ReadOnly = False
        Me.cmbMoshtari.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbMoshtari.Size = New System.Drawing.Size(54, 23)
        Me.cmbMoshtari.TabIndex = 58
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(199, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "شخص:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.rdbMiladi)
        Me.GroupBox3.Controls.Add(Me.rdbGhamari)
        Me.GroupBox3.Controls.Add(Me.rdbShamsi)
        Me.GroupBox3.ForeColor = System.Drawing.Color.LimeGreen
        Me.GroupBox3.Location = New System.Drawing.Point(6, 190)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(250, 45)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "نمايش ماه به"
        '
        'rdbMiladi
        '
        Me.rdbMiladi.AutoSize = True
        Me.rdbMiladi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbMiladi.Location = New System.Drawing.Point(88, 20)
        Me.rdbMiladi.Name = "rdbMiladi"
        Me.rdbMiladi.Size = New System.Drawing.Size(58, 17)
        Me.rdbMiladi.TabIndex = 16
        Me.rdbMiladi.Text = "ميلادی"
        Me.rdbMiladi.UseVisualStyleBackColor = True
        '
        'rdbGhamari
        '
        Me.rdbGhamari.AutoSize = True
        Me.rdbGhamari.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbGhamari.Location = New System.Drawing.Point(19, 20)
        Me.rdbGhamari.Name = "rdbGhamari"
        Me.rdbGhamari.Size = New System.Drawing.Size(44, 17)
        Me.rdbGhamari.TabIndex = 15
        Me.rdbGhamari.Text = "دری"
        Me.rdbGhamari.UseVisualStyleBackColor = True
        '
        'rdbShamsi
        '
        Me.rdbShamsi.AutoSize = True
        Me.rdbShamsi.Checked = True
        Me.rdbShamsi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbShamsi.Location = New System.Drawing.Point(161, 20)
        Me.rdbShamsi.Name = "rdbShamsi"
        Me.rdbShamsi.Size = New System.Drawing.Size(66, 17)
        Me.rdbShamsi.TabIndex = 14
        Me.rdbShamsi.TabStop = True
        Me.rdbShamsi.Text = "شمسی"
        Me.rdbShamsi.UseVisualStyleBackColor = True
        '
        'rptfrmStrFMonth
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(268, 266)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnReport)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rptfrmStrFMonth"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "گزارش پيش بينی فروش"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtAnbar As System.Windows.Forms.Label
    Friend WithEvents cmbAnbar As Component_Library.PopupComboBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTitleFromGrp As System.Windows.Forms.Label
    Friend WithEvents txtFromGrp As Component_Library.PopupComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtTitleToGrp As System.Windows.Forms.Label
    Friend WithEvents txtToGrp As Component_Library.PopupComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnReport As Component_Library.MaskButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMoshtari As System.Windows.Forms.Label
    Friend WithEvents cmbMoshtari As Component_Library.PopupComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbMiladi As System.Windows.Forms.RadioButton
    Friend WithEvents rdbGhamari As System.Windows.Forms.RadioButton
    Friend WithEvents rdbShamsi As System.Windows.Forms.RadioButton
End Class
