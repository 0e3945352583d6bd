<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgEmpVamPerson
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtDateS = New Component_Library.PopupComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtNo = New Component_Library.MaskTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtDate = New Component_Library.PopupComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtVCode = New Component_Library.PopupComboBox
        Me.txtVName = New System.Windows.Forms.Label
        Me.lbl = New System.Windows.Forms.Label
        Me.txtPCode = New Component_Library.PopupComboBox
        Me.txtPName = New System.Windows.Forms.Label
        Me.txtMabKol = New Component_Library.MaskTextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.Salmon
        Me.btnOK.ForeColor = System.Drawing.Color.Maroon
        Me.btnOK.Location = New System.Drawing.Point(363, 239)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.Point
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.ClassicWiseAndFormStyle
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
        Me.btnCancel.Location = New System.Drawing.Point(257, 239)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Point
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.ClassicWiseAndFormStyle
        Me.btnCancel.Size = New System.Drawing.Size(99, 25)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(321, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 14)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "کد وام:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtDateS)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtNo)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtDate)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtVCode)
        Me.GroupBox1.Controls.Add(Me.txtVName)
        Me.GroupBox1.Controls.Add(Me.lbl)
        Me.GroupBox1.Controls.Add(Me.txtPCode)
        Me.GroupBox1.Controls.Add(Me.txtPName)
        Me.GroupBox1.Controls.Add(Me.txtMabKol)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(455, 218)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "اطلاعات وام را وارد نمایید:"
        '
        'txtDateS
        '
        Me.txtDateS.FlatComboStyle = Component_Library.PopupComboBox.styles.STANDARD
        Me.txtDateS.Location = New System.Drawing.Point(224, 172)
        Me.txtDateS.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateS.MaxLength = 6
        Me.txtDateS.MoveWithEnter = False
        Me.txtDateS.Name = "txtDateS"
        Me.txtDateS.ReadOnly = False
        Me.txtDateS.Size = New System.Drawing.Size(90, 24)
        Me.txtDateS.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(321, 177)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 14)
        Me.Label5.TabIndex = 168
        Me.Label5.Text = "تاریخ شروع قسط:"
        '
        'txtNo
        '
        Me.txtNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo.FlatComboStyle = Component_Library.MaskTextBox.styles.STANDARD
        Me.txtNo.Location = New System.Drawing.Point(36, 138)
        Me.txtNo.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtNo.MaxFixLength = 0
        Me.txtNo.MaxFloatLength = 0
        Me.txtNo.MaxLength = 2
        Me.txtNo.MaxValue = Nothing
        Me.txtNo.MinValue = Nothing
        Me.txtNo.MoveWithEnter = False
        Me.txtNo.Name = "txtNo"
        Me.txtNo.Size = New System.Drawing.Size(61, 22)
        Me.txtNo.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(100, 142)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 14)
        Me.Label3.TabIndex = 163
        Me.Label3.Text = "تعداد قسط:"
        '
        'txtDate
        '
        Me.txtDate.FlatComboStyle = Component_Library.PopupComboBox.styles.STANDARD
        Me.txtDate.Location = New System.Drawing.Point(225, 102)
        Me.txtDate.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDate.MaxLength = 6
        Me.txtDate.MoveWithEnter = False
        Me.txtDate.Name = "txtDate"
        Me.txtDate.ReadOnly = False
        Me.txtDate.Size = New System.Drawing.Size(90, 24)
        Me.txtDate.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(321, 106)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 14)
        Me.Label2.TabIndex = 161
        Me.Label2.Text = "تاریخ وام:"
        '
        'txtVCode
        '
        Me.txtVCode.FlatComboStyle = Component_Library.PopupComboBox.styles.STANDARD
        Me.txtVCode.Location = New System.Drawing.Point(243, 30)
        Me.txtVCode.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtVCode.MaxLength = 2
        Me.txtVCode.MoveWithEnter = False
        Me.txtVCode.Name = "txtVCode"
        Me.txtVCode.ReadOnly = False
        Me.txtVCode.Size = New System.Drawing.Size(73, 24)
        Me.txtVCode.TabIndex = 0
        '
        'txtVName
        '
        Me.txtVName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtVName.Location = New System.Drawing.Point(15, 30)
        Me.txtVName.Name = "txtVName"
        Me.txtVName.Size = New System.Drawing.Size(225, 22)
        Me.txtVName.TabIndex = 159
        Me.txtVName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl
        '
        Me.lbl.AutoSize = True
        Me.lbl.ForeColor = System.Drawing.Color.Black
        Me.lbl.Location = New System.Drawing.Point(321, 70)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(61, 14)
        Me.lbl.TabIndex = 155
        Me.lbl.Text = "کد پرسنل:"
        Me.lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPCode
        '
        Me.txtPCode.FlatComboStyle = Component_Library.PopupComboBox.styles.STANDARD
        Me.txtPCode.Location = New System.Drawing.Point(243, 66)
        Me.txtPCode.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtPCode.MaxLength = 5
        Me.txtPCode.MoveWithEnter = False
        Me.txtPCode.Name = "txtPCode"
        Me.txtPCode.ReadOnly = False
        Me.txtPCode.Size = New System.Drawing.Size(73, 24)
        Me.txtPCode.TabIndex = 1
        '
        'txtPName
        '
        Me.txtPName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtPName.Location = New System.Drawing.Point(15, 68)
        Me.txtPName.Name = "txtPName"
        Me.txtPName.Size = New System.Drawing.Size(225, 22)
        Me.txtPName.TabIndex = 156
        Me.txtPName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMabKol
        '
        Me.txtMabKol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMabKol.FlatComboStyle = Component_Library.MaskTextBox.styles.STANDARD
        Me.txtMabKol.Location = New System.Drawing.Point(194, 138)
        Me.txtMabKol.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMabKol.MaxFixLength = 0
        Me.txtMabKol.MaxFloatLength = 0
        Me.txtMabKol.MaxLength = 15
        Me.txtMabKol.MaxValue = Nothing
        Me.txtMabKol.MinValue = Nothing
        Me.txtMabKol.MoveWithEnter = False
        Me.txtMabKol.Name = "txtMabKol"
        Me.txtMabKol.Size = New System.Drawing.Size(122, 22)
        Me.txtMabKol.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(321, 142)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 14)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "مبلغ کل وام:"
        '
        'dlgEmpVamPerson
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(472, 277)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupBox1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgEmpVamPerson"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMabKol As Component_Library.MaskTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtVCode As Component_Library.PopupComboBox
    Friend WithEvents txtVName As System.Windows.Forms.Label
    Friend WithEvents lbl As System.Windows.Forms.Label
    Friend WithEvents txtPCode As Component_Library.PopupComboBox
    Friend WithEvents txtPName As System.Windows.Forms.Label
    Friend WithEvents txtNo As Component_Library.MaskTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDate As Component_Library.PopupComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDateS As Component_Library.PopupComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
