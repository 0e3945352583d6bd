<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgEmpMarkz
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtCode = New Component_Library.MaskTextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtTitleK = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.txtCodeT = New Component_Library.PopupComboBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.txtTitleT = New System.Windows.Forms.Label
        Me.txtTitleM = New System.Windows.Forms.Label
        Me.txtCodeM = New Component_Library.PopupComboBox
        Me.txtCodeK = New Component_Library.PopupComboBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.txtNameM = New Component_Library.MaskTextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtAddress = New Component_Library.MaskTextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtNameKar = New Component_Library.MaskTextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtNo = New Component_Library.MaskTextBox
        Me.txtShobe = New Component_Library.MaskTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtName = New Component_Library.MaskTextBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.Salmon
        Me.btnOK.ForeColor = System.Drawing.Color.Maroon
        Me.btnOK.Location = New System.Drawing.Point(350, 333)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Orange
        Me.btnOK.Size = New System.Drawing.Size(96, 25)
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
        Me.btnCancel.Location = New System.Drawing.Point(246, 333)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Orange
        Me.btnCancel.Size = New System.Drawing.Size(96, 25)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(272, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 14)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "کد:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(272, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 14)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "عنوان:"
        '
        'txtCode
        '
        Me.txtCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCode.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtCode.Location = New System.Drawing.Point(188, 21)
        Me.txtCode.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtCode.MaxFixLength = 0
        Me.txtCode.MaxFloatLength = 0
        Me.txtCode.MaxLength = 2
        Me.txtCode.MaxValue = Nothing
        Me.txtCode.MinValue = Nothing
        Me.txtCode.MoveWithEnter = False
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(82, 22)
        Me.txtCode.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtTitleK)
        Me.GroupBox1.Controls.Add(Me.Label78)
        Me.GroupBox1.Controls.Add(Me.txtCodeT)
        Me.GroupBox1.Controls.Add(Me.Label79)
        Me.GroupBox1.Controls.Add(Me.txtTitleT)
        Me.GroupBox1.Controls.Add(Me.txtTitleM)
        Me.GroupBox1.Controls.Add(Me.txtCodeM)
        Me.GroupBox1.Controls.Add(Me.txtCodeK)
        Me.GroupBox1.Controls.Add(Me.Label80)
        Me.GroupBox1.Controls.Add(Me.txtNameM)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtAddress)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtNameKar)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtNo)
        Me.GroupBox1.Controls.Add(Me.txtShobe)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtCode)
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(437, 322)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'txtTitleK
        '
        Me.txtTitleK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleK.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtTitleK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtTitleK.Location = New System.Drawing.Point(18, 225)
        Me.txtTitleK.Name = "txtTitleK"
        Me.txtTitleK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleK.Size = New System.Drawing.Size(181, 21)
        Me.txtTitleK.TabIndex = 199
        '
        'Label78
        '
        Me.Label78.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label78.AutoSize = True
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(274, 259)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(53, 14)
        Me.Label78.TabIndex = 196
        Me.Label78.Text = "كد معين:"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCodeT
        '
        Me.txtCodeT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCodeT.AutoSize = True
        Me.txtCodeT.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtCodeT.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtCodeT.Location = New System.Drawing.Point(204, 285)
        Me.txtCodeT.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtCodeT.MaxLength = 4
        Me.txtCodeT.MoveWithEnter = False
        Me.txtCodeT.Name = "txtCodeT"
        Me.txtCodeT.ReadOnly = False
        Me.txtCodeT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCodeT.Size = New System.Drawing.Size(64, 24)
        Me.txtCodeT.TabIndex = 9
        '
        'Label79
        '
        Me.Label79.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label79.AutoSize = True
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(274, 290)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(66, 14)
        Me.Label79.TabIndex = 195
        Me.Label79.Text = "كد تفضيلي:"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTitleT
        '
        Me.txtTitleT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtTitleT.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtTitleT.Location = New System.Drawing.Point(18, 286)
        Me.txtTitleT.Name = "txtTitleT"
        Me.txtTitleT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleT.Size = New System.Drawing.Size(181, 21)
        Me.txtTitleT.TabIndex = 200
        '
        'txtTitleM
        '
        Me.txtTitleM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleM.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtTitleM.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtTitleM.Location = New System.Drawing.Point(18, 255)
        Me.txtTitleM.Name = "txtTitleM"
        Me.txtTitleM.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleM.Size = New System.Drawing.Size(181, 21)
        Me.txtTitleM.TabIndex = 197
        '
        'txtCodeM
        '
        Me.txtCodeM.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCodeM.AutoSize = True
        Me.txtCodeM.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtCodeM.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtCodeM.Location = New System.Drawing.Point(204, 254)
        Me.txtCodeM.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtCodeM.MaxLength = 2
        Me.txtCodeM.MoveWithEnter = False
        Me.txtCodeM.Name = "txtCodeM"
        Me.txtCodeM.ReadOnly = False
        Me.txtCodeM.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCodeM.Size = New System.Drawing.Size(64, 24)
        Me.txtCodeM.TabIndex = 8
        '
        'txtCodeK
        '
        Me.txtCodeK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCodeK.AutoSize = True
        Me.txtCodeK.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtCodeK.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtCodeK.Location = New System.Drawing.Point(204, 224)
        Me.txtCodeK.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtCodeK.MaxLength = 2
        Me.txtCodeK.MoveWithEnter = False
        Me.txtCodeK.Name = "txtCodeK"
        Me.txtCodeK.ReadOnly = False
        Me.txtCodeK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCodeK.Size = New System.Drawing.Size(64, 24)
        Me.txtCodeK.TabIndex = 7
        '
        'Label80
        '
        Me.Label80.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label80.AutoSize = True
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(274, 229)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(43, 14)
        Me.Label80.TabIndex = 198
        Me.Label80.Text = "كد كل:"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNameM
        '
        Me.txtNameM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNameM.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtNameM.Location = New System.Drawing.Point(18, 190)
        Me.txtNameM.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtNameM.MaxFixLength = 0
        Me.txtNameM.MaxFloatLength = 0
        Me.txtNameM.MaxLength = 40
        Me.txtNameM.MaxValue = Nothing
        Me.txtNameM.MinValue = Nothing
        Me.txtNameM.MoveWithEnter = False
        Me.txtNameM.Name = "txtNameM"
        Me.txtNameM.Size = New System.Drawing.Size(251, 22)
        Me.txtNameM.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(272, 195)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 14)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "نام مؤسسه:"
        '
        'txtAddress
        '
        Me.txtAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAddress.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtAddress.Location = New System.Drawing.Point(18, 162)
        Me.txtAddress.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtAddress.MaxFixLength = 0
        Me.txtAddress.MaxFloatLength = 0
        Me.txtAddress.MaxLength = 40
        Me.txtAddress.MaxValue = Nothing
        Me.txtAddress.MinValue = Nothing
        Me.txtAddress.MoveWithEnter = False
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(251, 22)
        Me.txtAddress.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(272, 167)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 14)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "آدرس کارگاه:"
        '
        'txtNameKar
        '
        Me.txtNameKar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNameKar.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtNameKar.Location = New System.Drawing.Point(18, 134)
        Me.txtNameKar.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtNameKar.MaxFixLength = 0
        Me.txtNameKar.MaxFloatLength = 0
        Me.txtNameKar.MaxLength = 40
        Me.txtNameKar.MaxValue = Nothing
        Me.txtNameKar.MinValue = Nothing
        Me.txtNameKar.MoveWithEnter = False
        Me.txtNameKar.Name = "txtNameKar"
        Me.txtNameKar.Size = New System.Drawing.Size(251, 22)
        Me.txtNameKar.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(272, 139)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 14)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "نام کارفرما:"
        '
        'txtNo
        '
        Me.txtNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtNo.Location = New System.Drawing.Point(18, 78)
        Me.txtNo.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtNo.MaxFixLength = 0
        Me.txtNo.MaxFloatLength = 0
        Me.txtNo.MaxLength = 30
        Me.txtNo.MaxValue = Nothing
        Me.txtNo.MinValue = Nothing
        Me.txtNo.MoveWithEnter = False
        Me.txtNo.Name = "txtNo"
        Me.txtNo.Size = New System.Drawing.Size(252, 22)
        Me.txtNo.TabIndex = 2
        '
        'txtShobe
        '
        Me.txtShobe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShobe.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtShobe.Location = New System.Drawing.Point(18, 106)
        Me.txtShobe.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtShobe.MaxFixLength = 0
        Me.txtShobe.MaxFloatLength = 0
        Me.txtShobe.MaxLength = 40
        Me.txtShobe.MaxValue = Nothing
        Me.txtShobe.MinValue = Nothing
        Me.txtShobe.MoveWithEnter = False
        Me.txtShobe.Name = "txtShobe"
        Me.txtShobe.Size = New System.Drawing.Size(251, 22)
        Me.txtShobe.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(272, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 14)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "شماره کارگاه:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(272, 111)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(137, 14)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "نام شعبه تأمین اجتماعی:"
        '
        'txtName
        '
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtName.Location = New System.Drawing.Point(18, 50)
        Me.txtName.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtName.MaxFixLength = 0
        Me.txtName.MaxFloatLength = 0
        Me.txtName.MaxLength = 40
        Me.txtName.MaxValue = Nothing
        Me.txtName.MinValue = Nothing
        Me.txtName.MoveWithEnter = False
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(252, 22)
        Me.txtName.TabIndex = 1
        '
        'dlgEmpMarkz
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(459, 370)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupBox1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgEmpMarkz"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dlgEmpMarkz"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCode As Component_Library.MaskTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtName As Component_Library.MaskTextBox
    Friend WithEvents txtNo As Component_Library.MaskTextBox
    Friend WithEvents txtShobe As Component_Library.MaskTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtAddress As Component_Library.MaskTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtNameKar As Component_Library.MaskTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtNameM As Component_Library.MaskTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtTitleK As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents txtCodeT As Component_Library.PopupComboBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents txtTitleT As System.Windows.Forms.Label
    Friend WithEvents txtTitleM As System.Windows.Forms.Label
    Friend WithEvents txtCodeM As Component_Library.PopupComboBox
    Friend WithEvents txtCodeK As Component_Library.PopupComboBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
End Class
