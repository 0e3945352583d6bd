<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgEmpFiled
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
        Me.grpField = New System.Windows.Forms.GroupBox
        Me.chkHghMbna = New System.Windows.Forms.CheckBox
        Me.txtMab = New Component_Library.MaskTextBox
        Me.chAmal = New System.Windows.Forms.CheckBox
        Me.chMaliat = New System.Windows.Forms.CheckBox
        Me.chBimeh = New System.Windows.Forms.CheckBox
        Me.cmbKind = New Component_Library.CustomComboBox
        Me.txtOnvan = New Component_Library.MaskTextBox
        Me.txtYear = New System.Windows.Forms.NumericUpDown
        Me.txtCode = New Component_Library.MaskTextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.grpKA = New System.Windows.Forms.GroupBox
        Me.rdbEzaf = New System.Windows.Forms.RadioButton
        Me.rdbKsr = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdbDay = New System.Windows.Forms.RadioButton
        Me.rdbMonth = New System.Windows.Forms.RadioButton
        Me.grpField.SuspendLayout()
        CType(Me.txtYear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKA.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.AutoSize = True
        Me.btnCancel.BackColor = System.Drawing.Color.MistyRose
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.Maroon
        Me.btnCancel.Location = New System.Drawing.Point(223, 285)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.شيشه_اي
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.بنفش
        Me.btnCancel.Size = New System.Drawing.Size(102, 24)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.AutoSize = True
        Me.btnOK.BackColor = System.Drawing.Color.MistyRose
        Me.btnOK.ForeColor = System.Drawing.Color.Maroon
        Me.btnOK.Location = New System.Drawing.Point(331, 285)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.برجسته
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.بنفش
        Me.btnOK.Size = New System.Drawing.Size(99, 24)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "تایید"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'grpField
        '
        Me.grpField.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpField.Controls.Add(Me.chkHghMbna)
        Me.grpField.Controls.Add(Me.txtMab)
        Me.grpField.Controls.Add(Me.chAmal)
        Me.grpField.Controls.Add(Me.chMaliat)
        Me.grpField.Controls.Add(Me.chBimeh)
        Me.grpField.Controls.Add(Me.cmbKind)
        Me.grpField.Controls.Add(Me.txtOnvan)
        Me.grpField.Controls.Add(Me.txtYear)
        Me.grpField.Controls.Add(Me.txtCode)
        Me.grpField.Controls.Add(Me.Label11)
        Me.grpField.Controls.Add(Me.Label7)
        Me.grpField.Controls.Add(Me.Label6)
        Me.grpField.Controls.Add(Me.Label5)
        Me.grpField.Controls.Add(Me.Label4)
        Me.grpField.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.grpField.Location = New System.Drawing.Point(10, 8)
        Me.grpField.Name = "grpField"
        Me.grpField.Size = New System.Drawing.Size(424, 217)
        Me.grpField.TabIndex = 0
        Me.grpField.TabStop = False
        Me.grpField.Text = "فیلد حقوق"
        '
        'chkHghMbna
        '
        Me.chkHghMbna.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkHghMbna.AutoSize = True
        Me.chkHghMbna.ForeColor = System.Drawing.Color.Black
        Me.chkHghMbna.Location = New System.Drawing.Point(40, 117)
        Me.chkHghMbna.Name = "chkHghMbna"
        Me.chkHghMbna.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkHghMbna.Size = New System.Drawing.Size(82, 18)
        Me.chkHghMbna.TabIndex = 4
        Me.chkHghMbna.Text = "مبناء حقوق"
        Me.chkHghMbna.UseVisualStyleBackColor = True
        '
        'txtMab
        '
        Me.txtMab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMab.FlatComboStyle = Component_Library.MaskTextBox.styles.yekTaraf
        Me.txtMab.Location = New System.Drawing.Point(149, 149)
        Me.txtMab.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtMab.MaxFixLength = 0
        Me.txtMab.MaxFloatLength = 0
        Me.txtMab.MaxLength = 12
        Me.txtMab.MaxValue = Nothing
        Me.txtMab.MinValue = Nothing
        Me.txtMab.MoveWithEnter = False
        Me.txtMab.Name = "txtMab"
        Me.txtMab.Size = New System.Drawing.Size(181, 22)
        Me.txtMab.TabIndex = 5
        '
        'chAmal
        '
        Me.chAmal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chAmal.AutoSize = True
        Me.chAmal.ForeColor = System.Drawing.Color.Black
        Me.chAmal.Location = New System.Drawing.Point(19, 187)
        Me.chAmal.Name = "chAmal"
        Me.chAmal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chAmal.Size = New System.Drawing.Size(103, 18)
        Me.chAmal.TabIndex = 8
        Me.chAmal.Text = "فیلد محاسباتی"
        Me.chAmal.UseVisualStyleBackColor = True
        '
        'chMaliat
        '
        Me.chMaliat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chMaliat.AutoSize = True
        Me.chMaliat.ForeColor = System.Drawing.Color.Black
        Me.chMaliat.Location = New System.Drawing.Point(154, 187)
        Me.chMaliat.Name = "chMaliat"
        Me.chMaliat.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chMaliat.Size = New System.Drawing.Size(100, 18)
        Me.chMaliat.TabIndex = 7
        Me.chMaliat.Text = "مشمول مالیات"
        Me.chMaliat.UseVisualStyleBackColor = True
        '
        'chBimeh
        '
        Me.chBimeh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chBimeh.AutoSize = True
        Me.chBimeh.ForeColor = System.Drawing.Color.Black
        Me.chBimeh.Location = New System.Drawing.Point(281, 187)
        Me.chBimeh.Name = "chBimeh"
        Me.chBimeh.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chBimeh.Size = New System.Drawing.Size(90, 18)
        Me.chBimeh.TabIndex = 6
        Me.chBimeh.Text = "مشمول بیمه"
        Me.chBimeh.UseVisualStyleBackColor = True
        '
        'cmbKind
        '
        Me.cmbKind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbKind.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKind.FlatComboStyle = Component_Library.CustomComboBox.styles.رنگي
        Me.cmbKind.FormattingEnabled = True
        Me.cmbKind.Items.AddRange(New Object() {"حقوق مبناء", "مزایا", "معوقه دریافتی", "بدهی", "بدهی معوقه ", "عیدی", "پاداش"})
        Me.cmbKind.Location = New System.Drawing.Point(149, 117)
        Me.cmbKind.Name = "cmbKind"
        Me.cmbKind.Size = New System.Drawing.Size(181, 22)
        Me.cmbKind.TabIndex = 3
        '
        'txtOnvan
        '
        Me.txtOnvan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOnvan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOnvan.FlatComboStyle = Component_Library.MaskTextBox.styles.yekTaraf
        Me.txtOnvan.Location = New System.Drawing.Point(19, 53)
        Me.txtOnvan.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtOnvan.MaxFixLength = 0
        Me.txtOnvan.MaxFloatLength = 0
        Me.txtOnvan.MaxLength = 40
        Me.txtOnvan.MaxValue = Nothing
        Me.txtOnvan.MinValue = Nothing
        Me.txtOnvan.MoveWithEnter = False
        Me.txtOnvan.Name = "txtOnvan"
        Me.txtOnvan.Size = New System.Drawing.Size(311, 22)
        Me.txtOnvan.TabIndex = 1
        '
        'txtYear
        '
        Me.txtYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtYear.Location = New System.Drawing.Point(211, 85)
        Me.txtYear.Maximum = New Decimal(New Integer() {1499, 0, 0, 0})
        Me.txtYear.Minimum = New Decimal(New Integer() {1355, 0, 0, 0})
        Me.txtYear.Name = "txtYear"
        Me.txtYear.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtYear.Size = New System.Drawing.Size(119, 22)
        Me.txtYear.TabIndex = 2
        Me.txtYear.Value = New Decimal(New Integer() {1397, 0, 0, 0})
        '
        'txtCode
        '
        Me.txtCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCode.FlatComboStyle = Component_Library.MaskTextBox.styles.yekTaraf
        Me.txtCode.Location = New System.Drawing.Point(214, 21)
        Me.txtCode.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtCode.MaxFixLength = 0
        Me.txtCode.MaxFloatLength = 0
        Me.txtCode.MaxLength = 2
        Me.txtCode.MaxValue = Nothing
        Me.txtCode.MinValue = Nothing
        Me.txtCode.MoveWithEnter = False
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(116, 22)
        Me.txtCode.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(333, 152)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 14)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "مبلغ ثابت:"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(333, 121)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 14)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "نوع:"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(333, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 14)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "عنوان:"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(333, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 14)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "سال:"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(333, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 14)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "کد فیلد حقوق:"
        '
        'grpKA
        '
        Me.grpKA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKA.Controls.Add(Me.rdbEzaf)
        Me.grpKA.Controls.Add(Me.rdbKsr)
        Me.grpKA.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.grpKA.Location = New System.Drawing.Point(235, 226)
        Me.grpKA.Name = "grpKA"
        Me.grpKA.Size = New System.Drawing.Size(199, 47)
        Me.grpKA.TabIndex = 1
        Me.grpKA.TabStop = False
        Me.grpKA.Text = "کسر/اضافه"
        '
        'rdbEzaf
        '
        Me.rdbEzaf.AutoSize = True
        Me.rdbEzaf.Checked = True
        Me.rdbEzaf.ForeColor = System.Drawing.Color.Black
        Me.rdbEzaf.Location = New System.Drawing.Point(95, 20)
        Me.rdbEzaf.Name = "rdbEzaf"
        Me.rdbEzaf.Size = New System.Drawing.Size(53, 18)
        Me.rdbEzaf.TabIndex = 0
        Me.rdbEzaf.TabStop = True
        Me.rdbEzaf.Text = "اضافه"
        Me.rdbEzaf.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'rdbKsr
        '
        Me.rdbKsr.AutoSize = True
        Me.rdbKsr.ForeColor = System.Drawing.Color.Black
        Me.rdbKsr.Location = New System.Drawing.Point(27, 20)
        Me.rdbKsr.Name = "rdbKsr"
        Me.rdbKsr.Size = New System.Drawing.Size(49, 18)
        Me.rdbKsr.TabIndex = 1
        Me.rdbKsr.Text = "کسر"
        Me.rdbKsr.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.rdbDay)
        Me.GroupBox1.Controls.Add(Me.rdbMonth)
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.GroupBox1.Location = New System.Drawing.Point(10, 226)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(219, 47)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "مبناء محاسبه"
        '
        'rdbDay
        '
        Me.rdbDay.AutoSize = True
        Me.rdbDay.Checked = True
        Me.rdbDay.ForeColor = System.Drawing.Color.Black
        Me.rdbDay.Location = New System.Drawing.Point(111, 20)
        Me.rdbDay.Name = "rdbDay"
        Me.rdbDay.Size = New System.Drawing.Size(51, 18)
        Me.rdbDay.TabIndex = 0
        Me.rdbDay.TabStop = True
        Me.rdbDay.Text = "روزانه"
        Me.rdbDay.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'rdbMonth
        '
        Me.rdbMonth.AutoSize = True
        Me.rdbMonth.ForeColor = System.Drawing.Color.Black
        Me.rdbMonth.Location = New System.Drawing.Point(34, 20)
        Me.rdbMonth.Name = "rdbMonth"
        Me.rdbMonth.Size = New System.Drawing.Size(57, 18)
        Me.rdbMonth.TabIndex = 1
        Me.rdbMonth.Text = "ماهانه"
        Me.rdbMonth.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'dlgEmpFiled
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(443, 319)
        Me.Controls.Add(Me.grpKA)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grpField)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgEmpFiled"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.grpField.ResumeLayout(False)
        Me.grpField.PerformLayout()
        CType(Me.txtYear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKA.ResumeLayout(False)
        Me.grpKA.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlField As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents grpField As System.Windows.Forms.GroupBox
    Friend WithEvents txtMab As Component_Library.MaskTextBox
    Friend WithEvents chAmal As System.Windows.Forms.CheckBox
    Friend WithEvents chMaliat As System.Windows.Forms.CheckBox
    Friend WithEvents chBimeh As System.Windows.Forms.CheckBox
    Friend WithEvents cmbKind As Component_Library.CustomComboBox
    Friend WithEvents txtOnvan As Component_Library.MaskTextBox
    Friend WithEvents txtYear As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtCode As Component_Library.MaskTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents grpKA As System.Windows.Forms.GroupBox
    Friend WithEvents rdbEzaf As System.Windows.Forms.RadioButton
    Friend WithEvents rdbKsr As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbDay As System.Windows.Forms.RadioButton
    Friend WithEvents rdbMonth As System.Windows.Forms.RadioButton
    Friend WithEvents chkHghMbna As System.Windows.Forms.CheckBox

End Class
