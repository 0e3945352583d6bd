<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgEmpMoavaghe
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
        Me.btnOK = New Component_Library.MaskButton
        Me.btnCancel = New Component_Library.MaskButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.txtYear = New Component_Library.MaskTextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.txtMon = New Component_Library.MaskTextBox
        Me.lbl = New System.Windows.Forms.Label
        Me.txtPCode = New Component_Library.PopupComboBox
        Me.txtPName = New System.Windows.Forms.Label
        Me.txtShrh = New Component_Library.MaskTextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtShabKar = New Component_Library.MaskTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtNobatKar = New Component_Library.MaskTextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtDrsadNobat = New Component_Library.MaskTextBox
        Me.txtEzafkar = New Component_Library.MaskTextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtKarkrd = New Component_Library.MaskTextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.Salmon
        Me.btnOK.ForeColor = System.Drawing.Color.Maroon
        Me.btnOK.Location = New System.Drawing.Point(383, 242)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.Static
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnOK.Size = New System.Drawing.Size(99, 25)
        Me.btnOK.TabIndex = 15
        Me.btnOK.Text = "تایید"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.Salmon
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.Maroon
        Me.btnCancel.Location = New System.Drawing.Point(277, 242)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Static
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnCancel.Size = New System.Drawing.Size(99, 25)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label67)
        Me.GroupBox1.Controls.Add(Me.txtYear)
        Me.GroupBox1.Controls.Add(Me.Label66)
        Me.GroupBox1.Controls.Add(Me.txtMon)
        Me.GroupBox1.Controls.Add(Me.lbl)
        Me.GroupBox1.Controls.Add(Me.txtPCode)
        Me.GroupBox1.Controls.Add(Me.txtPName)
        Me.GroupBox1.Controls.Add(Me.txtShrh)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtShabKar)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txtNobatKar)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.txtDrsadNobat)
        Me.GroupBox1.Controls.Add(Me.txtEzafkar)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtKarkrd)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(475, 221)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label67
        '
        Me.Label67.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(387, 84)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(35, 14)
        Me.Label67.TabIndex = 187
        Me.Label67.Text = "سال:"
        '
        'txtYear
        '
        Me.txtYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtYear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtYear.FlatComboStyle = Component_Library.MaskTextBox.styles.Standard
        Me.txtYear.Location = New System.Drawing.Point(335, 81)
        Me.txtYear.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtYear.MaxFixLength = 0
        Me.txtYear.MaxFloatLength = 0
        Me.txtYear.MaxLength = 4
        Me.txtYear.MaxValue = "1499"
        Me.txtYear.MinValue = "1355"
        Me.txtYear.MoveWithEnter = True
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Size = New System.Drawing.Size(47, 22)
        Me.txtYear.TabIndex = 1
        '
        'Label66
        '
        Me.Label66.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(213, 84)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(27, 14)
        Me.Label66.TabIndex = 186
        Me.Label66.Text = "ماه:"
        '
        'txtMon
        '
        Me.txtMon.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMon.FlatComboStyle = Component_Library.MaskTextBox.styles.Standard
        Me.txtMon.Location = New System.Drawing.Point(161, 81)
        Me.txtMon.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMon.MaxFixLength = 0
        Me.txtMon.MaxFloatLength = 0
        Me.txtMon.MaxLength = 2
        Me.txtMon.MaxValue = "12"
        Me.txtMon.MinValue = "1"
        Me.txtMon.MoveWithEnter = True
        Me.txtMon.Name = "txtMon"
        Me.txtMon.Size = New System.Drawing.Size(47, 22)
        Me.txtMon.TabIndex = 2
        '
        'lbl
        '
        Me.lbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl.AutoSize = True
        Me.lbl.ForeColor = System.Drawing.Color.Black
        Me.lbl.Location = New System.Drawing.Point(387, 34)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(61, 14)
        Me.lbl.TabIndex = 158
        Me.lbl.Text = "کد پرسنل:"
        Me.lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPCode
        '
        Me.txtPCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPCode.FlatComboStyle = Component_Library.PopupComboBox.styles.Standard
        Me.txtPCode.Location = New System.Drawing.Point(309, 30)
        Me.txtPCode.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtPCode.MaxLength = 2
        Me.txtPCode.MoveWithEnter = False
        Me.txtPCode.Name = "txtPCode"
        Me.txtPCode.ReadOnly = False
        Me.txtPCode.Size = New System.Drawing.Size(73, 24)
        Me.txtPCode.TabIndex = 0
        '
        'txtPName
        '
        Me.txtPName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtPName.Location = New System.Drawing.Point(19, 31)
        Me.txtPName.Name = "txtPName"
        Me.txtPName.Size = New System.Drawing.Size(287, 22)
        Me.txtPName.TabIndex = 159
        Me.txtPName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtShrh
        '
        Me.txtShrh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtShrh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShrh.FlatComboStyle = Component_Library.MaskTextBox.styles.Standard
        Me.txtShrh.Location = New System.Drawing.Point(19, 177)
        Me.txtShrh.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtShrh.MaxFixLength = 0
        Me.txtShrh.MaxFloatLength = 0
        Me.txtShrh.MaxLength = 100
        Me.txtShrh.MaxValue = "0"
        Me.txtShrh.MinValue = "0"
        Me.txtShrh.MoveWithEnter = False
        Me.txtShrh.Name = "txtShrh"
        Me.txtShrh.Size = New System.Drawing.Size(363, 22)
        Me.txtShrh.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(387, 180)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 14)
        Me.Label5.TabIndex = 54
        Me.Label5.Text = "شرح:"
        '
        'txtShabKar
        '
        Me.txtShabKar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtShabKar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShabKar.FlatComboStyle = Component_Library.MaskTextBox.styles.Standard
        Me.txtShabKar.Location = New System.Drawing.Point(19, 145)
        Me.txtShabKar.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtShabKar.MaxFixLength = 0
        Me.txtShabKar.MaxFloatLength = 0
        Me.txtShabKar.MaxLength = 3
        Me.txtShabKar.MaxValue = "400"
        Me.txtShabKar.MinValue = "1"
        Me.txtShabKar.MoveWithEnter = False
        Me.txtShabKar.Name = "txtShabKar"
        Me.txtShabKar.Size = New System.Drawing.Size(47, 22)
        Me.txtShabKar.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(69, 148)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 14)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "شب کاری:"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(386, 116)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(61, 14)
        Me.Label13.TabIndex = 50
        Me.Label13.Text = "نوبت کاری:"
        '
        'txtNobatKar
        '
        Me.txtNobatKar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNobatKar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNobatKar.FlatComboStyle = Component_Library.MaskTextBox.styles.Standard
        Me.txtNobatKar.Location = New System.Drawing.Point(335, 113)
        Me.txtNobatKar.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtNobatKar.MaxFixLength = 3
        Me.txtNobatKar.MaxFloatLength = 2
        Me.txtNobatKar.MaxLength = 2
        Me.txtNobatKar.MaxValue = "31"
        Me.txtNobatKar.MinValue = "1"
        Me.txtNobatKar.MoveWithEnter = False
        Me.txtNobatKar.Name = "txtNobatKar"
        Me.txtNobatKar.Size = New System.Drawing.Size(47, 22)
        Me.txtNobatKar.TabIndex = 3
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(212, 116)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(91, 14)
        Me.Label15.TabIndex = 45
        Me.Label15.Text = "درصد نوبت کاری:"
        '
        'txtDrsadNobat
        '
        Me.txtDrsadNobat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDrsadNobat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDrsadNobat.FlatComboStyle = Component_Library.MaskTextBox.styles.Standard
        Me.txtDrsadNobat.Location = New System.Drawing.Point(161, 113)
        Me.txtDrsadNobat.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtDrsadNobat.MaxFixLength = 3
        Me.txtDrsadNobat.MaxFloatLength = 2
        Me.txtDrsadNobat.MaxLength = 2
        Me.txtDrsadNobat.MaxValue = ""
        Me.txtDrsadNobat.MinValue = "1"
        Me.txtDrsadNobat.MoveWithEnter = False
        Me.txtDrsadNobat.Name = "txtDrsadNobat"
        Me.txtDrsadNobat.Size = New System.Drawing.Size(47, 22)
        Me.txtDrsadNobat.TabIndex = 4
        '
        'txtEzafkar
        '
        Me.txtEzafkar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEzafkar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEzafkar.FlatComboStyle = Component_Library.MaskTextBox.styles.Standard
        Me.txtEzafkar.Location = New System.Drawing.Point(161, 145)
        Me.txtEzafkar.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtEzafkar.MaxFixLength = 0
        Me.txtEzafkar.MaxFloatLength = 0
        Me.txtEzafkar.MaxLength = 3
        Me.txtEzafkar.MaxValue = "744"
        Me.txtEzafkar.MinValue = "1"
        Me.txtEzafkar.MoveWithEnter = False
        Me.txtEzafkar.Name = "txtEzafkar"
        Me.txtEzafkar.Size = New System.Drawing.Size(47, 22)
        Me.txtEzafkar.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(213, 148)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 14)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "اضافه کاری:"
        '
        'txtKarkrd
        '
        Me.txtKarkrd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKarkrd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKarkrd.FlatComboStyle = Component_Library.MaskTextBox.styles.Standard
        Me.txtKarkrd.Location = New System.Drawing.Point(335, 145)
        Me.txtKarkrd.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtKarkrd.MaxFixLength = 0
        Me.txtKarkrd.MaxFloatLength = 0
        Me.txtKarkrd.MaxLength = 2
        Me.txtKarkrd.MaxValue = "31"
        Me.txtKarkrd.MinValue = "1"
        Me.txtKarkrd.MoveWithEnter = False
        Me.txtKarkrd.Name = "txtKarkrd"
        Me.txtKarkrd.Size = New System.Drawing.Size(47, 22)
        Me.txtKarkrd.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(387, 148)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 14)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "کارکرد:"
        '
        'dlgEmpMoavaghe
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(492, 280)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupBox1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgEmpMoavaghe"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dlgEmpMoavaghe"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtEzafkar As Component_Library.MaskTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtKarkrd As Component_Library.MaskTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtShabKar As Component_Library.MaskTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtDrsadNobat As Component_Library.MaskTextBox
    Friend WithEvents txtNobatKar As Component_Library.MaskTextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtShrh As Component_Library.MaskTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl As System.Windows.Forms.Label
    Friend WithEvents txtPCode As Component_Library.PopupComboBox
    Friend WithEvents txtPName As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents txtYear As Component_Library.MaskTextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents txtMon As Component_Library.MaskTextBox
End Class
