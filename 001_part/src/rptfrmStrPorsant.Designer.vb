<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptfrmStrPorsant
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
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnReport = New Component_Library.MaskButton
        Me.chSadere = New System.Windows.Forms.CheckedListBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbMarkaz = New Component_Library.PopupComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbPrsn = New Component_Library.PopupComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbPPrsn = New Component_Library.PopupComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtAnbar = New System.Windows.Forms.Label
        Me.txtMarkaz = New System.Windows.Forms.Label
        Me.txtPrsn = New System.Windows.Forms.Label
        Me.txtPPrsn = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(231, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "انبار:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbAnbar
        '
        Me.cmbAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAnbar.FlatComboStyle = Component_Library.PopupComboBox.styles.flat_
        Me.cmbAnbar.Location = New System.Drawing.Point(163, 14)
        Me.cmbAnbar.MaskType = Component_Library.MaskTextBox.Type.None
        Me.cmbAnbar.MaxLength = 32767
        Me.cmbAnbar.MoveWithEnter = False
        Me.cmbAnbar.Name = "cmbAnbar"
        Me.cmbAnbar.ReadOnly = False
        Me.cmbAnbar.Size = New System.Drawing.Size(66, 23)
        Me.cmbAnbar.TabIndex = 1
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(326, 189)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnCancel.Size = New System.Drawing.Size(78, 22)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnReport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnReport.Location = New System.Drawing.Point(407, 189)
        Me.btnReport.MaskType = Component_Library.MaskButton.Type.REPORT
        Me.btnReport.Name = "btnReport"
        Me.btnReport.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnReport.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnReport.Size = New System.Drawing.Size(78, 22)
        Me.btnReport.TabIndex = 6
        Me.btnReport.Text = "گزارش"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'chSadere
        '
        Me.chSadere.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chSadere.Items.AddRange(New Object() {"فروش ", "مرجوع فروش"})
        Me.chSadere.Location = New System.Drawing.Point(3, 17)
        Me.chSadere.Name = "chSadere"
        Me.chSadere.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chSadere.Size = New System.Drawing.Size(143, 36)
        Me.chSadere.TabIndex = 16
        Me.chSadere.ThreeDCheckBoxes = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.chSadere)
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox1.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox1.Size = New System.Drawing.Size(149, 70)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "نوع اسناد"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtDateFrom)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtDateTo)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox2.Location = New System.Drawing.Point(7, 80)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(151, 94)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "محدوده تاريخ"
        '
        'txtDateFrom
        '
        Me.txtDateFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.flat_
        Me.txtDateFrom.Location = New System.Drawing.Point(10, 28)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 6
        Me.txtDateFrom.MoveWithEnter = False
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(80, 23)
        Me.txtDateFrom.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(93, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "از تاريخ:"
        '
        'txtDateTo
        '
        Me.txtDateTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.flat_
        Me.txtDateTo.Location = New System.Drawing.Point(9, 56)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 6
        Me.txtDateTo.MoveWithEnter = False
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(80, 23)
        Me.txtDateTo.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(93, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "تا تاريخ:"
        '
        'cmbMarkaz
        '
        Me.cmbMarkaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMarkaz.FlatComboStyle = Component_Library.PopupComboBox.styles.flat_
        Me.cmbMarkaz.Location = New System.Drawing.Point(163, 15)
        Me.cmbMarkaz.MaskType = Component_Library.MaskTextBox.Type.None
        Me.cmbMarkaz.MaxLength = 32767
        Me.cmbMarkaz.MoveWithEnter = False
        Me.cmbMarkaz.Name = "cmbMarkaz"
        Me.cmbMarkaz.ReadOnly = False
        Me.cmbMarkaz.Size = New System.Drawing.Size(66, 23)
        Me.cmbMarkaz.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(231, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 13)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "مركز:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbPrsn
        '
        Me.cmbPrsn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPrsn.FlatComboStyle = Component_Library.PopupComboBox.styles.flat_
        Me.cmbPrsn.Location = New System.Drawing.Point(163, 14)
        Me.cmbPrsn.MaskType = Component_Library.MaskTextBox.Type.None
        Me.cmbPrsn.MaxLength = 32767
        Me.cmbPrsn.MoveWithEnter = False
        Me.cmbPrsn.Name = "cmbPrsn"
        Me.cmbPrsn.ReadOnly = False
        Me.cmbPrsn.Size = New System.Drawing.Size(66, 23)
        Me.cmbPrsn.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(231, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "شخص خاص:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbPPrsn
        '
        Me.cmbPPrsn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPPrsn.FlatComboStyle = Component_Library.PopupComboBox.styles.flat_
        Me.cmbPPrsn.Location = New System.Drawing.Point(163, 13)
        Me.cmbPPrsn.MaskType = Component_Library.MaskTextBox.Type.None
        Me.cmbPPrsn.MaxLength = 32767
        Me.cmbPPrsn.MoveWithEnter = False
        Me.cmbPPrsn.Name = "cmbPPrsn"
        Me.cmbPPrsn.ReadOnly = False
        Me.cmbPPrsn.Size = New System.Drawing.Size(66, 23)
        Me.cmbPPrsn.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(231, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 13)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "شخص ویزیتور:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAnbar
        '
        Me.txtAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAnbar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnbar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAnbar.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtAnbar.Location = New System.Drawing.Point(6, 15)
        Me.txtAnbar.Name = "txtAnbar"
        Me.txtAnbar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAnbar.Size = New System.Drawing.Size(153, 19)
        Me.txtAnbar.TabIndex = 63
        '
        'txtMarkaz
        '
        Me.txtMarkaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMarkaz.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtMarkaz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMarkaz.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtMarkaz.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtMarkaz.Location = New System.Drawing.Point(6, 17)
        Me.txtMarkaz.Name = "txtMarkaz"
        Me.txtMarkaz.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMarkaz.Size = New System.Drawing.Size(153, 20)
        Me.txtMarkaz.TabIndex = 62
        '
        'txtPrsn
        '
        Me.txtPrsn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPrsn.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtPrsn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPrsn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtPrsn.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtPrsn.Location = New System.Drawing.Point(6, 16)
        Me.txtPrsn.Name = "txtPrsn"
        Me.txtPrsn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPrsn.Size = New System.Drawing.Size(153, 18)
        Me.txtPrsn.TabIndex = 61
        '
        'txtPPrsn
        '
        Me.txtPPrsn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPPrsn.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtPPrsn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPPrsn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtPPrsn.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtPPrsn.Location = New System.Drawing.Point(6, 14)
        Me.txtPPrsn.Name = "txtPPrsn"
        Me.txtPPrsn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPPrsn.Size = New System.Drawing.Size(153, 19)
        Me.txtPPrsn.TabIndex = 60
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.txtMarkaz)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.cmbMarkaz)
        Me.GroupBox5.Location = New System.Drawing.Point(166, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(321, 42)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.txtAnbar)
        Me.GroupBox3.Controls.Add(Me.cmbAnbar)
        Me.GroupBox3.Location = New System.Drawing.Point(166, 49)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(320, 42)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.txtPrsn)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.cmbPrsn)
        Me.GroupBox4.Location = New System.Drawing.Point(166, 91)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(321, 40)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.txtPPrsn)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.cmbPPrsn)
        Me.GroupBox6.Location = New System.Drawing.Point(166, 131)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(321, 42)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        '
        'rptfrmStrPorsant
        '
        Me.AcceptButton = Me.btnReport
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(499, 219)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnReport)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rptfrmStrPorsant"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "گزارش پورسانت"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtAnbar As System.Windows.Forms.Label
    Friend WithEvents txtMarkaz As System.Windows.Forms.Label
    Friend WithEvents txtPrsn As System.Windows.Forms.Label
    Friend WithEvents txtPPrsn As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnReport As Component_Library.MaskButton
    Friend WithEvents cmbAnbar As Component_Library.PopupComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbPrsn As Component_Library.PopupComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbPPrsn As Component_Library.PopupComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbMarkaz As Component_Library.PopupComboBox
    Friend WithEvents chSadere As System.Windows.Forms.CheckedListBox
End Class
