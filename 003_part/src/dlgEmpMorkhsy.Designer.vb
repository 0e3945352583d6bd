<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgEmpMorkhsy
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtSghfSal = New Component_Library.MaskTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtZribJrime = New Component_Library.MaskTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtZribKsrKar = New Component_Library.MaskTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtCode = New Component_Library.MaskTextBox()
        Me.txtName = New Component_Library.MaskTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnOK = New Component_Library.MaskButton()
        Me.btnCancel = New Component_Library.MaskButton()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtSghfSal)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtZribJrime)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtZribKsrKar)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtCode)
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(378, 179)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'txtSghfSal
        '
        Me.txtSghfSal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSghfSal.FlatComboStyle = Component_Library.MaskTextBox.styles.Microsoft
        Me.txtSghfSal.Location = New System.Drawing.Point(129, 141)
        Me.txtSghfSal.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtSghfSal.MaxFixLength = 0
        Me.txtSghfSal.MaxFloatLength = 0
        Me.txtSghfSal.MaxLength = 15
        Me.txtSghfSal.MaxValue = Nothing
        Me.txtSghfSal.MinValue = Nothing
        Me.txtSghfSal.MoveWithEnter = False
        Me.txtSghfSal.Name = "txtSghfSal"
        Me.txtSghfSal.Size = New System.Drawing.Size(108, 22)
        Me.txtSghfSal.TabIndex = 24
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(241, 145)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(103, 14)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "سقف مجاز سالانه:"
        '
        'txtZribJrime
        '
        Me.txtZribJrime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZribJrime.FlatComboStyle = Component_Library.MaskTextBox.styles.Microsoft
        Me.txtZribJrime.Location = New System.Drawing.Point(129, 111)
        Me.txtZribJrime.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtZribJrime.MaxFixLength = 0
        Me.txtZribJrime.MaxFloatLength = 0
        Me.txtZribJrime.MaxLength = 2
        Me.txtZribJrime.MaxValue = Nothing
        Me.txtZribJrime.MinValue = Nothing
        Me.txtZribJrime.MoveWithEnter = False
        Me.txtZribJrime.Name = "txtZribJrime"
        Me.txtZribJrime.Size = New System.Drawing.Size(108, 22)
        Me.txtZribJrime.TabIndex = 22
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(241, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 14)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "ضریب جریمه:"
        '
        'txtZribKsrKar
        '
        Me.txtZribKsrKar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZribKsrKar.FlatComboStyle = Component_Library.MaskTextBox.styles.Microsoft
        Me.txtZribKsrKar.Location = New System.Drawing.Point(129, 81)
        Me.txtZribKsrKar.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtZribKsrKar.MaxFixLength = 0
        Me.txtZribKsrKar.MaxFloatLength = 0
        Me.txtZribKsrKar.MaxLength = 2
        Me.txtZribKsrKar.MaxValue = Nothing
        Me.txtZribKsrKar.MinValue = Nothing
        Me.txtZribKsrKar.MoveWithEnter = False
        Me.txtZribKsrKar.Name = "txtZribKsrKar"
        Me.txtZribKsrKar.Size = New System.Drawing.Size(108, 22)
        Me.txtZribKsrKar.TabIndex = 20
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(241, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 14)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "ضریب کسر کار:"
        '
        'txtCode
        '
        Me.txtCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCode.FlatComboStyle = Component_Library.MaskTextBox.styles.Microsoft
        Me.txtCode.Location = New System.Drawing.Point(167, 21)
        Me.txtCode.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtCode.MaxFixLength = 0
        Me.txtCode.MaxFloatLength = 0
        Me.txtCode.MaxLength = 2
        Me.txtCode.MaxValue = Nothing
        Me.txtCode.MinValue = Nothing
        Me.txtCode.MoveWithEnter = False
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(70, 22)
        Me.txtCode.TabIndex = 10
        '
        'txtName
        '
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.FlatComboStyle = Component_Library.MaskTextBox.styles.Microsoft
        Me.txtName.Location = New System.Drawing.Point(10, 51)
        Me.txtName.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtName.MaxFixLength = 0
        Me.txtName.MaxFloatLength = 0
        Me.txtName.MaxLength = 40
        Me.txtName.MaxValue = Nothing
        Me.txtName.MinValue = Nothing
        Me.txtName.MoveWithEnter = False
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(227, 22)
        Me.txtName.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(241, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 14)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "کد:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(241, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 14)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "عنوان:"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.Salmon
        Me.btnOK.ForeColor = System.Drawing.Color.Maroon
        Me.btnOK.Location = New System.Drawing.Point(286, 191)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.Flat
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Flat_Pink
        Me.btnOK.Size = New System.Drawing.Size(96, 25)
        Me.btnOK.TabIndex = 12
        Me.btnOK.Text = "تایید"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.Salmon
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.Maroon
        Me.btnCancel.Location = New System.Drawing.Point(182, 191)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Flat
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Flat_Pink
        Me.btnCancel.Size = New System.Drawing.Size(96, 25)
        Me.btnCancel.TabIndex = 13
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'dlgEmpMorkhsy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(394, 228)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupBox1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgEmpMorkhsy"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "dlgEmpParamtr"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCode As Component_Library.MaskTextBox
    Friend WithEvents txtName As Component_Library.MaskTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents txtSghfSal As Component_Library.MaskTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtZribJrime As Component_Library.MaskTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtZribKsrKar As Component_Library.MaskTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
