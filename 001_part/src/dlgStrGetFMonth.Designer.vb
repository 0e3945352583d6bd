<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgStrGetFMonth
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
        Me.grpKalaInfo = New System.Windows.Forms.GroupBox
        Me.txtFMonth12 = New Component_Library.MaskTextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtFMonth11 = New Component_Library.MaskTextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtFMonth10 = New Component_Library.MaskTextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtFMonth9 = New Component_Library.MaskTextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtFMonth8 = New Component_Library.MaskTextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtFMonth7 = New Component_Library.MaskTextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtFMonth6 = New Component_Library.MaskTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtFMonth5 = New Component_Library.MaskTextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtFMonth4 = New Component_Library.MaskTextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtFMonth3 = New Component_Library.MaskTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtFMonth2 = New Component_Library.MaskTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtFMonth1 = New Component_Library.MaskTextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.grpKalaInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnOK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnOK.Location = New System.Drawing.Point(300, 150)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.Ok
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnOK.Size = New System.Drawing.Size(96, 23)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "تاييد"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(196, 150)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnCancel.Size = New System.Drawing.Size(96, 23)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'grpKalaInfo
        '
        Me.grpKalaInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKalaInfo.Controls.Add(Me.txtFMonth12)
        Me.grpKalaInfo.Controls.Add(Me.Label9)
        Me.grpKalaInfo.Controls.Add(Me.txtFMonth11)
        Me.grpKalaInfo.Controls.Add(Me.Label10)
        Me.grpKalaInfo.Controls.Add(Me.txtFMonth10)
        Me.grpKalaInfo.Controls.Add(Me.Label12)
        Me.grpKalaInfo.Controls.Add(Me.txtFMonth9)
        Me.grpKalaInfo.Controls.Add(Me.Label6)
        Me.grpKalaInfo.Controls.Add(Me.txtFMonth8)
        Me.grpKalaInfo.Controls.Add(Me.Label7)
        Me.grpKalaInfo.Controls.Add(Me.txtFMonth7)
        Me.grpKalaInfo.Controls.Add(Me.Label8)
        Me.grpKalaInfo.Controls.Add(Me.txtFMonth6)
        Me.grpKalaInfo.Controls.Add(Me.Label3)
        Me.grpKalaInfo.Controls.Add(Me.txtFMonth5)
        Me.grpKalaInfo.Controls.Add(Me.Label4)
        Me.grpKalaInfo.Controls.Add(Me.txtFMonth4)
        Me.grpKalaInfo.Controls.Add(Me.Label5)
        Me.grpKalaInfo.Controls.Add(Me.txtFMonth3)
        Me.grpKalaInfo.Controls.Add(Me.Label2)
        Me.grpKalaInfo.Controls.Add(Me.txtFMonth2)
        Me.grpKalaInfo.Controls.Add(Me.Label1)
        Me.grpKalaInfo.Controls.Add(Me.txtFMonth1)
        Me.grpKalaInfo.Controls.Add(Me.Label11)
        Me.grpKalaInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.grpKalaInfo.Location = New System.Drawing.Point(7, 7)
        Me.grpKalaInfo.Name = "grpKalaInfo"
        Me.grpKalaInfo.Size = New System.Drawing.Size(389, 132)
        Me.grpKalaInfo.TabIndex = 0
        Me.grpKalaInfo.TabStop = False
        '
        'txtFMonth12
        '
        Me.txtFMonth12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFMonth12.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtFMonth12.Location = New System.Drawing.Point(11, 101)
        Me.txtFMonth12.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtFMonth12.MaxFixLength = 0
        Me.txtFMonth12.MaxFloatLength = 2
        Me.txtFMonth12.MaxLength = 8
        Me.txtFMonth12.MaxValue = Nothing
        Me.txtFMonth12.MinValue = Nothing
        Me.txtFMonth12.MoveWithEnter = False
        Me.txtFMonth12.Name = "txtFMonth12"
        Me.txtFMonth12.Size = New System.Drawing.Size(68, 21)
        Me.txtFMonth12.TabIndex = 55
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(82, 105)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 13)
        Me.Label9.TabIndex = 56
        Me.Label9.Text = "اسفند:"
        '
        'txtFMonth11
        '
        Me.txtFMonth11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFMonth11.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtFMonth11.Location = New System.Drawing.Point(131, 101)
        Me.txtFMonth11.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtFMonth11.MaxFixLength = 0
        Me.txtFMonth11.MaxFloatLength = 2
        Me.txtFMonth11.MaxLength = 8
        Me.txtFMonth11.MaxValue = Nothing
        Me.txtFMonth11.MinValue = Nothing
        Me.txtFMonth11.MoveWithEnter = False
        Me.txtFMonth11.Name = "txtFMonth11"
        Me.txtFMonth11.Size = New System.Drawing.Size(68, 21)
        Me.txtFMonth11.TabIndex = 53
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(202, 105)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 13)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "بهمن:"
        '
        'txtFMonth10
        '
        Me.txtFMonth10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFMonth10.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtFMonth10.Location = New System.Drawing.Point(266, 101)
        Me.txtFMonth10.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtFMonth10.MaxFixLength = 0
        Me.txtFMonth10.MaxFloatLength = 2
        Me.txtFMonth10.MaxLength = 8
        Me.txtFMonth10.MaxValue = Nothing
        Me.txtFMonth10.MinValue = Nothing
        Me.txtFMonth10.MoveWithEnter = False
        Me.txtFMonth10.Name = "txtFMonth10"
        Me.txtFMonth10.Size = New System.Drawing.Size(68, 21)
        Me.txtFMonth10.TabIndex = 51
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(337, 105)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(26, 13)
        Me.Label12.TabIndex = 52
        Me.Label12.Text = "دی:"
        '
        'txtFMonth9
        '
        Me.txtFMonth9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFMonth9.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtFMonth9.Location = New System.Drawing.Point(11, 74)
        Me.txtFMonth9.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtFMonth9.MaxFixLength = 0
        Me.txtFMonth9.MaxFloatLength = 2
        Me.txtFMonth9.MaxLength = 8
        Me.txtFMonth9.MaxValue = Nothing
        Me.txtFMonth9.MinValue = Nothing
        Me.txtFMonth9.MoveWithEnter = False
        Me.txtFMonth9.Name = "txtFMonth9"
        Me.txtFMonth9.Size = New System.Drawing.Size(68, 21)
        Me.txtFMonth9.TabIndex = 49
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(82, 78)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 13)
        Me.Label6.TabIndex = 50
        Me.Label6.Text = "آذر:"
        '
        'txtFMonth8
        '
        Me.txtFMonth8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFMonth8.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtFMonth8.Location = New System.Drawing.Point(131, 74)
        Me.txtFMonth8.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtFMonth8.MaxFixLength = 0
        Me.txtFMonth8.MaxFloatLength = 2
        Me.txtFMonth8.MaxLength = 8
        Me.txtFMonth8.MaxValue = Nothing
        Me.txtFMonth8.MinValue = Nothing
        Me.txtFMonth8.MoveWithEnter = False
        Me.txtFMonth8.Name = "txtFMonth8"
        Me.txtFMonth8.Size = New System.Drawing.Size(68, 21)
        Me.txtFMonth8.TabIndex = 47
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(202, 78)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 13)
        Me.Label7.TabIndex = 48
        Me.Label7.Text = "آبان:"
        '
        'txtFMonth7
        '
        Me.txtFMonth7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFMonth7.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtFMonth7.Location = New System.Drawing.Point(266, 74)
        Me.txtFMonth7.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtFMonth7.MaxFixLength = 0
        Me.txtFMonth7.MaxFloatLength = 2
        Me.txtFMonth7.MaxLength = 8
        Me.txtFMonth7.MaxValue = Nothing
        Me.txtFMonth7.MinValue = Nothing
        Me.txtFMonth7.MoveWithEnter = False
        Me.txtFMonth7.Name = "txtFMonth7"
        Me.txtFMonth7.Size = New System.Drawing.Size(68, 21)
        Me.txtFMonth7.TabIndex = 45
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(337, 78)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 13)
        Me.Label8.TabIndex = 46
        Me.Label8.Text = "مهر:"
        '
        'txtFMonth6
        '
        Me.txtFMonth6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFMonth6.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtFMonth6.Location = New System.Drawing.Point(11, 47)
        Me.txtFMonth6.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtFMonth6.MaxFixLength = 0
        Me.txtFMonth6.MaxFloatLength = 2
        Me.txtFMonth6.MaxLength = 8
        Me.txtFMonth6.MaxValue = Nothing
        Me.txtFMonth6.MinValue = Nothing
        Me.txtFMonth6.MoveWithEnter = False
        Me.txtFMonth6.Name = "txtFMonth6"
        Me.txtFMonth6.Size = New System.Drawing.Size(68, 21)
        Me.txtFMonth6.TabIndex = 43
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(82, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "شهریور:"
        '
        'txtFMonth5
        '
        Me.txtFMonth5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFMonth5.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtFMonth5.Location = New System.Drawing.Point(131, 47)
        Me.txtFMonth5.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtFMonth5.MaxFixLength = 0
        Me.txtFMonth5.MaxFloatLength = 2
        Me.txtFMonth5.MaxLength = 8
        Me.txtFMonth5.MaxValue = Nothing
        Me.txtFMonth5.MinValue = Nothing
        Me.txtFMonth5.MoveWithEnter = False
        Me.txtFMonth5.Name = "txtFMonth5"
        Me.txtFMonth5.Size = New System.Drawing.Size(68, 21)
        Me.txtFMonth5.TabIndex = 41
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(202, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "مرداد:"
        '
        'txtFMonth4
        '
        Me.txtFMonth4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFMonth4.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtFMonth4.Location = New System.Drawing.Point(266, 47)
        Me.txtFMonth4.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtFMonth4.MaxFixLength = 0
        Me.txtFMonth4.MaxFloatLength = 2
        Me.txtFMonth4.MaxLength = 8
        Me.txtFMonth4.MaxValue = Nothing
        Me.txtFMonth4.MinValue = Nothing
        Me.txtFMonth4.MoveWithEnter = False
        Me.txtFMonth4.Name = "txtFMonth4"
        Me.txtFMonth4.Size = New System.Drawing.Size(68, 21)
        Me.txtFMonth4.TabIndex = 39
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(337, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(23, 13)
        Me.Label5.TabIndex = 40
        Me.Label5.Text = "تیر:"
        '
        'txtFMonth3
        '
        Me.txtFMonth3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFMonth3.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtFMonth3.Location = New System.Drawing.Point(11, 20)
        Me.txtFMonth3.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtFMonth3.MaxFixLength = 0
        Me.txtFMonth3.MaxFloatLength = 2
        Me.txtFMonth3.MaxLength = 8
        Me.txtFMonth3.MaxValue = Nothing
        Me.txtFMonth3.MinValue = Nothing
        Me.txtFMonth3.MoveWithEnter = False
        Me.txtFMonth3.Name = "txtFMonth3"
        Me.txtFMonth3.Size = New System.Drawing.Size(68, 21)
        Me.txtFMonth3.TabIndex = 37
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(82, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "خرداد:"
        '
        'txtFMonth2
        '
        Me.txtFMonth2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFMonth2.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtFMonth2.Location = New System.Drawing.Point(131, 20)
        Me.txtFMonth2.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtFMonth2.MaxFixLength = 0
        Me.txtFMonth2.MaxFloatLength = 2
        Me.txtFMonth2.MaxLength = 8
        Me.txtFMonth2.MaxValue = Nothing
        Me.txtFMonth2.MinValue = Nothing
        Me.txtFMonth2.MoveWithEnter = False
        Me.txtFMonth2.Name = "txtFMonth2"
        Me.txtFMonth2.Size = New System.Drawing.Size(68, 21)
        Me.txtFMonth2.TabIndex = 35
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(202, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "اردیبهشت:"
        '
        'txtFMonth1
        '
        Me.txtFMonth1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFMonth1.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtFMonth1.Location = New System.Drawing.Point(266, 20)
        Me.txtFMonth1.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtFMonth1.MaxFixLength = 0
        Me.txtFMonth1.MaxFloatLength = 2
        Me.txtFMonth1.MaxLength = 8
        Me.txtFMonth1.MaxValue = Nothing
        Me.txtFMonth1.MinValue = Nothing
        Me.txtFMonth1.MoveWithEnter = False
        Me.txtFMonth1.Name = "txtFMonth1"
        Me.txtFMonth1.Size = New System.Drawing.Size(68, 21)
        Me.txtFMonth1.TabIndex = 33
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(337, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 13)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "فروردین:"
        '
        'dlgStrGetFMonth
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(406, 183)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.grpKalaInfo)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgStrGetFMonth"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "پیش بینی فروش ماهانه"
        Me.grpKalaInfo.ResumeLayout(False)
        Me.grpKalaInfo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents grpKalaInfo As System.Windows.Forms.GroupBox
    Friend WithEvents txtFMonth2 As Component_Library.MaskTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFMonth1 As Component_Library.MaskTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtFMonth12 As Component_Library.MaskTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtFMonth11 As Component_Library.MaskTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtFMonth10 As Component_Library.MaskTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtFMonth9 As Component_Library.MaskTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtFMonth8 As Component_Library.MaskTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtFMonth7 As Component_Library.MaskTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtFMonth6 As Component_Library.MaskTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtFMonth5 As Component_Library.MaskTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtFMonth4 As Component_Library.MaskTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtFMonth3 As Component_Library.MaskTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
