<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgEmpMazaya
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
        Me.components = New System.ComponentModel.Container()
        Me.btnCancel = New Component_Library.MaskButton()
        Me.btnOK = New Component_Library.MaskButton()
        Me.grpField = New System.Windows.Forms.GroupBox()
        Me.txtTitlePrson = New System.Windows.Forms.Label()
        Me.cmbPrson = New Component_Library.PopupComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtFilCode = New Component_Library.PopupComboBox()
        Me.chMostmr = New System.Windows.Forms.CheckBox()
        Me.cmbMonth = New Component_Library.CustomComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtTitleFil = New System.Windows.Forms.Label()
        Me.txtYear = New System.Windows.Forms.NumericUpDown()
        Me.txtMab = New Component_Library.MaskTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.grpField.SuspendLayout()
        CType(Me.txtYear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.AutoSize = True
        Me.btnCancel.BackColor = System.Drawing.Color.MistyRose
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.Maroon
        Me.btnCancel.Location = New System.Drawing.Point(163, 213)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnCancel.Size = New System.Drawing.Size(107, 24)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.AutoSize = True
        Me.btnOK.BackColor = System.Drawing.Color.MistyRose
        Me.btnOK.ForeColor = System.Drawing.Color.Maroon
        Me.btnOK.Location = New System.Drawing.Point(280, 213)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.OK
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnOK.Size = New System.Drawing.Size(104, 24)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "تایید"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'grpField
        '
        Me.grpField.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpField.Controls.Add(Me.txtTitlePrson)
        Me.grpField.Controls.Add(Me.cmbPrson)
        Me.grpField.Controls.Add(Me.Label1)
        Me.grpField.Controls.Add(Me.txtFilCode)
        Me.grpField.Controls.Add(Me.chMostmr)
        Me.grpField.Controls.Add(Me.cmbMonth)
        Me.grpField.Controls.Add(Me.Label3)
        Me.grpField.Controls.Add(Me.txtTitleFil)
        Me.grpField.Controls.Add(Me.txtYear)
        Me.grpField.Controls.Add(Me.txtMab)
        Me.grpField.Controls.Add(Me.Label6)
        Me.grpField.Controls.Add(Me.Label5)
        Me.grpField.Controls.Add(Me.Label4)
        Me.grpField.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.grpField.Location = New System.Drawing.Point(5, 6)
        Me.grpField.Name = "grpField"
        Me.grpField.Size = New System.Drawing.Size(381, 197)
        Me.grpField.TabIndex = 1
        Me.grpField.TabStop = False
        Me.grpField.Text = "مزایا و بدهی"
        '
        'txtTitlePrson
        '
        Me.txtTitlePrson.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitlePrson.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtTitlePrson.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitlePrson.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtTitlePrson.Location = New System.Drawing.Point(16, 78)
        Me.txtTitlePrson.Name = "txtTitlePrson"
        Me.txtTitlePrson.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitlePrson.Size = New System.Drawing.Size(178, 21)
        Me.txtTitlePrson.TabIndex = 29
        Me.txtTitlePrson.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbPrson
        '
        Me.cmbPrson.AccessibleDescription = ""
        Me.cmbPrson.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPrson.FlatComboStyle = Component_Library.PopupComboBox.styles.Win_XP
        Me.cmbPrson.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbPrson.Location = New System.Drawing.Point(197, 77)
        Me.cmbPrson.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbPrson.MaxLength = 5
        Me.cmbPrson.MoveWithEnter = False
        Me.cmbPrson.Name = "cmbPrson"
        Me.cmbPrson.ReadOnly = False
        Me.cmbPrson.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbPrson.Size = New System.Drawing.Size(89, 24)
        Me.cmbPrson.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(291, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 14)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "کد پرسنلی:"
        '
        'txtFilCode
        '
        Me.txtFilCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFilCode.FlatComboStyle = Component_Library.PopupComboBox.styles.Win_XP
        Me.txtFilCode.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtFilCode.Location = New System.Drawing.Point(197, 107)
        Me.txtFilCode.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtFilCode.MaxLength = 2
        Me.txtFilCode.MoveWithEnter = False
        Me.txtFilCode.Name = "txtFilCode"
        Me.txtFilCode.ReadOnly = False
        Me.txtFilCode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtFilCode.Size = New System.Drawing.Size(89, 24)
        Me.txtFilCode.TabIndex = 3
        '
        'chMostmr
        '
        Me.chMostmr.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chMostmr.AutoSize = True
        Me.chMostmr.ForeColor = System.Drawing.Color.Black
        Me.chMostmr.Location = New System.Drawing.Point(224, 169)
        Me.chMostmr.Name = "chMostmr"
        Me.chMostmr.Size = New System.Drawing.Size(61, 18)
        Me.chMostmr.TabIndex = 6
        Me.chMostmr.Text = "مستمر"
        Me.chMostmr.UseVisualStyleBackColor = True
        '
        'cmbMonth
        '
        Me.cmbMonth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMonth.Enabled = False
        Me.cmbMonth.FlatComboStyle = Component_Library.CustomComboBox.styles.Kde
        Me.cmbMonth.FormattingEnabled = True
        Me.cmbMonth.Items.AddRange(New Object() {"فروردین", "اردیبهشت", "خرداد", "تیر ", "مرداد", "شهریور", "مهر ", "آبان", "آذر ", "دی", "بهمن", "اسفند"})
        Me.cmbMonth.Location = New System.Drawing.Point(158, 48)
        Me.cmbMonth.Name = "cmbMonth"
        Me.cmbMonth.Size = New System.Drawing.Size(128, 22)
        Me.cmbMonth.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(291, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 14)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "ماه:"
        '
        'txtTitleFil
        '
        Me.txtTitleFil.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleFil.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtTitleFil.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleFil.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtTitleFil.Location = New System.Drawing.Point(16, 108)
        Me.txtTitleFil.Name = "txtTitleFil"
        Me.txtTitleFil.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleFil.Size = New System.Drawing.Size(178, 21)
        Me.txtTitleFil.TabIndex = 6
        Me.txtTitleFil.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtYear
        '
        Me.txtYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtYear.Enabled = False
        Me.txtYear.Location = New System.Drawing.Point(224, 19)
        Me.txtYear.Maximum = New Decimal(New Integer() {1499, 0, 0, 0})
        Me.txtYear.Minimum = New Decimal(New Integer() {1355, 0, 0, 0})
        Me.txtYear.Name = "txtYear"
        Me.txtYear.ReadOnly = True
        Me.txtYear.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtYear.Size = New System.Drawing.Size(61, 22)
        Me.txtYear.TabIndex = 0
        Me.txtYear.Value = New Decimal(New Integer() {1397, 0, 0, 0})
        '
        'txtMab
        '
        Me.txtMab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMab.FlatComboStyle = Component_Library.MaskTextBox.styles.Win_XP
        Me.txtMab.Location = New System.Drawing.Point(158, 138)
        Me.txtMab.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtMab.MaxFixLength = 0
        Me.txtMab.MaxFloatLength = 0
        Me.txtMab.MaxLength = 15
        Me.txtMab.MaxValue = Nothing
        Me.txtMab.MinValue = Nothing
        Me.txtMab.MoveWithEnter = False
        Me.txtMab.Name = "txtMab"
        Me.txtMab.Size = New System.Drawing.Size(128, 22)
        Me.txtMab.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(291, 141)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 14)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "مبلغ:"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(291, 22)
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
        Me.Label4.Location = New System.Drawing.Point(291, 111)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 14)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "کد فیلد حقوق:"
        '
        'dlgEmpMazaya
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(393, 247)
        Me.Controls.Add(Me.grpField)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgEmpMazaya"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.grpField.ResumeLayout(False)
        Me.grpField.PerformLayout()
        CType(Me.txtYear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents grpField As System.Windows.Forms.GroupBox
    Friend WithEvents txtYear As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtMab As Component_Library.MaskTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtTitleFil As System.Windows.Forms.Label
    Friend WithEvents cmbMonth As Component_Library.CustomComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chMostmr As System.Windows.Forms.CheckBox
    Friend WithEvents txtFilCode As Component_Library.PopupComboBox
    Friend WithEvents txtTitlePrson As System.Windows.Forms.Label
    Friend WithEvents cmbPrson As Component_Library.PopupComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
