<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgEmpMaliyat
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
        Me.txtTitleEst = New System.Windows.Forms.Label
        Me.txtEsCode = New Component_Library.PopupComboBox
        Me.txtToHgh = New Component_Library.MaskTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtDarsad = New Component_Library.MaskTextBox
        Me.txtYear = New System.Windows.Forms.NumericUpDown
        Me.txtFromHgh = New Component_Library.MaskTextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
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
        Me.btnCancel.Location = New System.Drawing.Point(177, 189)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Warning
        Me.btnCancel.Size = New System.Drawing.Size(100, 24)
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
        Me.btnOK.Location = New System.Drawing.Point(283, 189)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.OK
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Warning
        Me.btnOK.Size = New System.Drawing.Size(104, 24)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "تایید"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'grpField
        '
        Me.grpField.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpField.Controls.Add(Me.txtTitleEst)
        Me.grpField.Controls.Add(Me.txtEsCode)
        Me.grpField.Controls.Add(Me.txtToHgh)
        Me.grpField.Controls.Add(Me.Label1)
        Me.grpField.Controls.Add(Me.txtDarsad)
        Me.grpField.Controls.Add(Me.txtYear)
        Me.grpField.Controls.Add(Me.txtFromHgh)
        Me.grpField.Controls.Add(Me.Label11)
        Me.grpField.Controls.Add(Me.Label6)
        Me.grpField.Controls.Add(Me.Label5)
        Me.grpField.Controls.Add(Me.Label4)
        Me.grpField.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.grpField.Location = New System.Drawing.Point(5, 6)
        Me.grpField.Name = "grpField"
        Me.grpField.Size = New System.Drawing.Size(384, 177)
        Me.grpField.TabIndex = 0
        Me.grpField.TabStop = False
        Me.grpField.Text = "مالیات"
        '
        'txtTitleEst
        '
        Me.txtTitleEst.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleEst.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtTitleEst.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtTitleEst.Location = New System.Drawing.Point(13, 54)
        Me.txtTitleEst.Name = "txtTitleEst"
        Me.txtTitleEst.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleEst.Size = New System.Drawing.Size(184, 21)
        Me.txtTitleEst.TabIndex = 6
        Me.txtTitleEst.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEsCode
        '
        Me.txtEsCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEsCode.FlatComboStyle = Component_Library.PopupComboBox.styles.UltraFlat
        Me.txtEsCode.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtEsCode.Location = New System.Drawing.Point(200, 53)
        Me.txtEsCode.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtEsCode.MaxLength = 5
        Me.txtEsCode.MoveWithEnter = False
        Me.txtEsCode.Name = "txtEsCode"
        Me.txtEsCode.ReadOnly = False
        Me.txtEsCode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtEsCode.Size = New System.Drawing.Size(89, 24)
        Me.txtEsCode.TabIndex = 1
        '
        'txtToHgh
        '
        Me.txtToHgh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtToHgh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtToHgh.FlatComboStyle = Component_Library.MaskTextBox.styles.UltraFlat
        Me.txtToHgh.Location = New System.Drawing.Point(158, 114)
        Me.txtToHgh.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtToHgh.MaxFixLength = 0
        Me.txtToHgh.MaxFloatLength = 0
        Me.txtToHgh.MaxLength = 15
        Me.txtToHgh.MaxValue = Nothing
        Me.txtToHgh.MinValue = Nothing
        Me.txtToHgh.MoveWithEnter = False
        Me.txtToHgh.Name = "txtToHgh"
        Me.txtToHgh.Size = New System.Drawing.Size(131, 22)
        Me.txtToHgh.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(294, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 14)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "تا حقوق:"
        '
        'txtDarsad
        '
        Me.txtDarsad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDarsad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDarsad.FlatComboStyle = Component_Library.MaskTextBox.styles.UltraFlat
        Me.txtDarsad.Location = New System.Drawing.Point(158, 144)
        Me.txtDarsad.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtDarsad.MaxFixLength = 8
        Me.txtDarsad.MaxFloatLength = 2
        Me.txtDarsad.MaxLength = 5
        Me.txtDarsad.MaxValue = Nothing
        Me.txtDarsad.MinValue = Nothing
        Me.txtDarsad.MoveWithEnter = False
        Me.txtDarsad.Name = "txtDarsad"
        Me.txtDarsad.Size = New System.Drawing.Size(131, 22)
        Me.txtDarsad.TabIndex = 5
        '
        'txtYear
        '
        Me.txtYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtYear.Enabled = False
        Me.txtYear.Location = New System.Drawing.Point(200, 21)
        Me.txtYear.Maximum = New Decimal(New Integer() {1499, 0, 0, 0})
        Me.txtYear.Minimum = New Decimal(New Integer() {1355, 0, 0, 0})
        Me.txtYear.Name = "txtYear"
        Me.txtYear.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtYear.Size = New System.Drawing.Size(88, 22)
        Me.txtYear.TabIndex = 0
        Me.txtYear.Value = New Decimal(New Integer() {1397, 0, 0, 0})
        '
        'txtFromHgh
        '
        Me.txtFromHgh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFromHgh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFromHgh.FlatComboStyle = Component_Library.MaskTextBox.styles.UltraFlat
        Me.txtFromHgh.Location = New System.Drawing.Point(158, 84)
        Me.txtFromHgh.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtFromHgh.MaxFixLength = 0
        Me.txtFromHgh.MaxFloatLength = 0
        Me.txtFromHgh.MaxLength = 15
        Me.txtFromHgh.MaxValue = Nothing
        Me.txtFromHgh.MinValue = Nothing
        Me.txtFromHgh.MoveWithEnter = False
        Me.txtFromHgh.Name = "txtFromHgh"
        Me.txtFromHgh.Size = New System.Drawing.Size(131, 22)
        Me.txtFromHgh.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(294, 145)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 14)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "درصد مالیات:"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(294, 85)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 14)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "از حقوق:"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(294, 24)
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
        Me.Label4.Location = New System.Drawing.Point(294, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 14)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "کد استخدام:"
        '
        'dlgEmpMaliyat
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(396, 224)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grpField)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgEmpMaliyat"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.grpField.ResumeLayout(False)
        Me.grpField.PerformLayout()
        CType(Me.txtYear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlMaliyat As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents grpField As System.Windows.Forms.GroupBox
    Friend WithEvents txtDarsad As Component_Library.MaskTextBox
    Friend WithEvents txtYear As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtFromHgh As Component_Library.MaskTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtToHgh As Component_Library.MaskTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTitleEst As System.Windows.Forms.Label
    Friend WithEvents txtEsCode As Component_Library.PopupComboBox
End Class
