<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptfrmArzHsbTafPrsn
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
        Me.txtMarkaz = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmbArz = New Component_Library.CustomComboBox
        Me.rbArz = New System.Windows.Forms.RadioButton
        Me.cmbKindSanad = New Component_Library.CustomComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.rbKoli = New System.Windows.Forms.RadioButton
        Me.rbRiz = New System.Windows.Forms.RadioButton
        Me.txtTitleFrom = New System.Windows.Forms.Label
        Me.txtCode = New Component_Library.PopupComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbMarkaz = New Component_Library.PopupComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnOK = New Component_Library.MaskButton
        Me.chArzKind = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMarkaz
        '
        Me.txtMarkaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMarkaz.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMarkaz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMarkaz.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtMarkaz.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtMarkaz.Location = New System.Drawing.Point(178, 48)
        Me.txtMarkaz.Name = "txtMarkaz"
        Me.txtMarkaz.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMarkaz.Size = New System.Drawing.Size(135, 18)
        Me.txtMarkaz.TabIndex = 80
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.cmbArz)
        Me.GroupBox1.Controls.Add(Me.rbArz)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(15, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(149, 71)
        Me.GroupBox1.TabIndex = 79
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "نوع ارز"
        '
        'cmbArz
        '
        Me.cmbArz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbArz.FlatComboStyle = Component_Library.CustomComboBox.styles.FlatBlue
        Me.cmbArz.Location = New System.Drawing.Point(19, 28)
        Me.cmbArz.Name = "cmbArz"
        Me.cmbArz.Size = New System.Drawing.Size(84, 21)
        Me.cmbArz.TabIndex = 2
        '
        'rbArz
        '
        Me.rbArz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbArz.AutoSize = True
        Me.rbArz.Checked = True
        Me.rbArz.ForeColor = System.Drawing.Color.Black
        Me.rbArz.Location = New System.Drawing.Point(101, 31)
        Me.rbArz.Name = "rbArz"
        Me.rbArz.Size = New System.Drawing.Size(36, 17)
        Me.rbArz.TabIndex = 1
        Me.rbArz.TabStop = True
        Me.rbArz.Text = "ارز"
        '
        'cmbKindSanad
        '
        Me.cmbKindSanad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbKindSanad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKindSanad.FlatComboStyle = Component_Library.CustomComboBox.styles.FlatBlue
        Me.cmbKindSanad.Items.AddRange(New Object() {"همه اسناد", "اسناد حسابداري", "اسناد نقد و بانك", "اسناد انبار"})
        Me.cmbKindSanad.Location = New System.Drawing.Point(178, 77)
        Me.cmbKindSanad.Name = "cmbKindSanad"
        Me.cmbKindSanad.Size = New System.Drawing.Size(180, 21)
        Me.cmbKindSanad.TabIndex = 70
        Me.cmbKindSanad.Visible = False
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(359, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 13)
        Me.Label6.TabIndex = 78
        Me.Label6.Text = "نوع اسناد:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label6.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.rbKoli)
        Me.GroupBox4.Controls.Add(Me.rbRiz)
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(15, 88)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(149, 69)
        Me.GroupBox4.TabIndex = 72
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "نوع ليست"
        '
        'rbKoli
        '
        Me.rbKoli.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbKoli.AutoSize = True
        Me.rbKoli.ForeColor = System.Drawing.Color.Black
        Me.rbKoli.Location = New System.Drawing.Point(86, 43)
        Me.rbKoli.Name = "rbKoli"
        Me.rbKoli.Size = New System.Drawing.Size(45, 17)
        Me.rbKoli.TabIndex = 1
        Me.rbKoli.Text = "کلی"
        '
        'rbRiz
        '
        Me.rbRiz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbRiz.AutoSize = True
        Me.rbRiz.Checked = True
        Me.rbRiz.ForeColor = System.Drawing.Color.Black
        Me.rbRiz.Location = New System.Drawing.Point(94, 22)
        Me.rbRiz.Name = "rbRiz"
        Me.rbRiz.Size = New System.Drawing.Size(37, 17)
        Me.rbRiz.TabIndex = 0
        Me.rbRiz.TabStop = True
        Me.rbRiz.Text = "ريز"
        '
        'txtTitleFrom
        '
        Me.txtTitleFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTitleFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleFrom.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleFrom.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleFrom.Location = New System.Drawing.Point(178, 20)
        Me.txtTitleFrom.Name = "txtTitleFrom"
        Me.txtTitleFrom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleFrom.Size = New System.Drawing.Size(135, 18)
        Me.txtTitleFrom.TabIndex = 77
        '
        'txtCode
        '
        Me.txtCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCode.FlatComboStyle = Component_Library.PopupComboBox.styles.FlatBlue
        Me.txtCode.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtCode.Location = New System.Drawing.Point(317, 19)
        Me.txtCode.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtCode.MaxLength = 8
        Me.txtCode.MoveWithEnter = False
        Me.txtCode.Name = "txtCode"
        Me.txtCode.ReadOnly = False
        Me.txtCode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCode.Size = New System.Drawing.Size(50, 23)
        Me.txtCode.TabIndex = 68
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(368, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 76
        Me.Label1.Text = "كد شخص:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbMarkaz
        '
        Me.cmbMarkaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMarkaz.FlatComboStyle = Component_Library.PopupComboBox.styles.FlatBlue
        Me.cmbMarkaz.Location = New System.Drawing.Point(317, 47)
        Me.cmbMarkaz.MaskType = Component_Library.MaskTextBox.Type.None
        Me.cmbMarkaz.MaxLength = 32767
        Me.cmbMarkaz.MoveWithEnter = False
        Me.cmbMarkaz.Name = "cmbMarkaz"
        Me.cmbMarkaz.ReadOnly = False
        Me.cmbMarkaz.Size = New System.Drawing.Size(50, 23)
        Me.cmbMarkaz.TabIndex = 69
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(368, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 13)
        Me.Label5.TabIndex = 75
        Me.Label5.Text = "مركز:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtDateTo)
        Me.GroupBox2.Controls.Add(Me.txtDateFrom)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(178, 104)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(230, 76)
        Me.GroupBox2.TabIndex = 71
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "محدودۀ تاریخ"
        '
        'txtDateTo
        '
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.FlatBlue
        Me.txtDateTo.Location = New System.Drawing.Point(32, 46)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 6
        Me.txtDateTo.MoveWithEnter = False
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(78, 23)
        Me.txtDateTo.TabIndex = 1
        '
        'txtDateFrom
        '
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.FlatBlue
        Me.txtDateFrom.Location = New System.Drawing.Point(31, 18)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 6
        Me.txtDateFrom.MoveWithEnter = False
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(78, 23)
        Me.txtDateFrom.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(117, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "تا تاریخ:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(117, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "از تاریخ:"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.Navy
        Me.btnCancel.Location = New System.Drawing.Point(271, 193)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnCancel.Size = New System.Drawing.Size(73, 22)
        Me.btnCancel.TabIndex = 74
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnOK.ForeColor = System.Drawing.Color.Navy
        Me.btnOK.Location = New System.Drawing.Point(349, 194)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.Report
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnOK.Size = New System.Drawing.Size(70, 21)
        Me.btnOK.TabIndex = 73
        Me.btnOK.Text = "گزارش"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'chArzKind
        '
        Me.chArzKind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chArzKind.AutoSize = True
        Me.chArzKind.Location = New System.Drawing.Point(15, 164)
        Me.chArzKind.Name = "chArzKind"
        Me.chArzKind.Size = New System.Drawing.Size(149, 17)
        Me.chArzKind.TabIndex = 81
        Me.chArzKind.Tag = ""
        Me.chArzKind.Text = "تبدیل کلیه ارزها به ارز خاص"
        Me.chArzKind.UseVisualStyleBackColor = True
        '
        'rptfrmArzHsbTafPrsn
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(431, 225)
        Me.Controls.Add(Me.chArzKind)
        Me.Controls.Add(Me.txtMarkaz)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmbKindSanad)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.txtTitleFrom)
        Me.Controls.Add(Me.txtCode)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbMarkaz)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rptfrmArzHsbTafPrsn"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "گزارش ارزی حساب اشخاص"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtMarkaz As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbArz As Component_Library.CustomComboBox
    Friend WithEvents rbArz As System.Windows.Forms.RadioButton
    Friend WithEvents cmbKindSanad As Component_Library.CustomComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rbRiz As System.Windows.Forms.RadioButton
    Friend WithEvents txtTitleFrom As System.Windows.Forms.Label
    Friend WithEvents txtCode As Component_Library.PopupComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbMarkaz As Component_Library.PopupComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents chArzKind As System.Windows.Forms.CheckBox
    Friend WithEvents rbKoli As System.Windows.Forms.RadioButton
End Class
