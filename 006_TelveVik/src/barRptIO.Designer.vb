<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class barRptIO
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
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
        Me.btnPrint = New Component_Library.MaskButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtDateTo = New Component_Library.PopupComboBox()
        Me.txtDateFrom = New Component_Library.PopupComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.grpCodes = New System.Windows.Forms.GroupBox()
        Me.txtCodeKTo = New Component_Library.PopupComboBox()
        Me.txtNameKTo = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtCodeKFrom = New Component_Library.PopupComboBox()
        Me.txtNameKFrom = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtCodeMTo = New Component_Library.PopupComboBox()
        Me.txtNameMTo = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCodeMFrom = New Component_Library.PopupComboBox()
        Me.txtNameMFrom = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtBarnameh = New Component_Library.MaskTextBox()
        Me.txtMashin = New Component_Library.MaskTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox3.SuspendLayout()
        Me.grpCodes.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.Navy
        Me.btnCancel.Location = New System.Drawing.Point(181, 364)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.clear
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.View
        Me.btnCancel.Size = New System.Drawing.Size(79, 25)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnPrint.ForeColor = System.Drawing.Color.Navy
        Me.btnPrint.Location = New System.Drawing.Point(264, 364)
        Me.btnPrint.MaskType = Component_Library.MaskButton.Type.Report
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnPrint.SchemeColor = Component_Library.MaskButton.Scheme.View
        Me.btnPrint.Size = New System.Drawing.Size(79, 25)
        Me.btnPrint.TabIndex = 6
        Me.btnPrint.Text = "گزارش"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtDateTo)
        Me.GroupBox3.Controls.Add(Me.txtDateFrom)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(7, 203)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(340, 65)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "محدودۀ تاریخ:"
        '
        'txtDateTo
        '
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Style2
        Me.txtDateTo.Location = New System.Drawing.Point(40, 27)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 6
        Me.txtDateTo.MoveWithEnter = False
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(100, 23)
        Me.txtDateTo.TabIndex = 1
        '
        'txtDateFrom
        '
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Style2
        Me.txtDateFrom.Location = New System.Drawing.Point(173, 27)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 6
        Me.txtDateFrom.MoveWithEnter = False
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(100, 23)
        Me.txtDateFrom.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(139, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "تا:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(273, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "از تاریخ:"
        '
        'grpCodes
        '
        Me.grpCodes.Controls.Add(Me.txtCodeKTo)
        Me.grpCodes.Controls.Add(Me.txtNameKTo)
        Me.grpCodes.Controls.Add(Me.Label5)
        Me.grpCodes.Controls.Add(Me.txtCodeKFrom)
        Me.grpCodes.Controls.Add(Me.txtNameKFrom)
        Me.grpCodes.Controls.Add(Me.Label7)
        Me.grpCodes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.grpCodes.Location = New System.Drawing.Point(8, 103)
        Me.grpCodes.Name = "grpCodes"
        Me.grpCodes.Size = New System.Drawing.Size(339, 99)
        Me.grpCodes.TabIndex = 1
        Me.grpCodes.TabStop = False
        Me.grpCodes.Text = "انتخاب کالا:"
        '
        'txtCodeKTo
        '
        Me.txtCodeKTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCodeKTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Style2
        Me.txtCodeKTo.Location = New System.Drawing.Point(195, 59)
        Me.txtCodeKTo.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtCodeKTo.MaxLength = 6
        Me.txtCodeKTo.MoveWithEnter = False
        Me.txtCodeKTo.Name = "txtCodeKTo"
        Me.txtCodeKTo.ReadOnly = False
        Me.txtCodeKTo.Size = New System.Drawing.Size(73, 23)
        Me.txtCodeKTo.TabIndex = 1
        '
        'txtNameKTo
        '
        Me.txtNameKTo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNameKTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtNameKTo.Location = New System.Drawing.Point(9, 59)
        Me.txtNameKTo.Name = "txtNameKTo"
        Me.txtNameKTo.Size = New System.Drawing.Size(183, 22)
        Me.txtNameKTo.TabIndex = 165
        Me.txtNameKTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(273, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 13)
        Me.Label5.TabIndex = 163
        Me.Label5.Text = "تا:"
        '
        'txtCodeKFrom
        '
        Me.txtCodeKFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCodeKFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Style2
        Me.txtCodeKFrom.Location = New System.Drawing.Point(195, 27)
        Me.txtCodeKFrom.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtCodeKFrom.MaxLength = 6
        Me.txtCodeKFrom.MoveWithEnter = False
        Me.txtCodeKFrom.Name = "txtCodeKFrom"
        Me.txtCodeKFrom.ReadOnly = False
        Me.txtCodeKFrom.Size = New System.Drawing.Size(73, 23)
        Me.txtCodeKFrom.TabIndex = 0
        '
        'txtNameKFrom
        '
        Me.txtNameKFrom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNameKFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtNameKFrom.Location = New System.Drawing.Point(9, 27)
        Me.txtNameKFrom.Name = "txtNameKFrom"
        Me.txtNameKFrom.Size = New System.Drawing.Size(183, 22)
        Me.txtNameKFrom.TabIndex = 162
        Me.txtNameKFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(273, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 13)
        Me.Label7.TabIndex = 160
        Me.Label7.Text = "از کد:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtCodeMTo)
        Me.GroupBox1.Controls.Add(Me.txtNameMTo)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtCodeMFrom)
        Me.GroupBox1.Controls.Add(Me.txtNameMFrom)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(339, 99)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "انتخاب مشتری:"
        '
        'txtCodeMTo
        '
        Me.txtCodeMTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCodeMTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Style2
        Me.txtCodeMTo.Location = New System.Drawing.Point(195, 59)
        Me.txtCodeMTo.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtCodeMTo.MaxLength = 6
        Me.txtCodeMTo.MoveWithEnter = False
        Me.txtCodeMTo.Name = "txtCodeMTo"
        Me.txtCodeMTo.ReadOnly = False
        Me.txtCodeMTo.Size = New System.Drawing.Size(73, 23)
        Me.txtCodeMTo.TabIndex = 1
        '
        'txtNameMTo
        '
        Me.txtNameMTo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNameMTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtNameMTo.Location = New System.Drawing.Point(9, 59)
        Me.txtNameMTo.Name = "txtNameMTo"
        Me.txtNameMTo.Size = New System.Drawing.Size(183, 22)
        Me.txtNameMTo.TabIndex = 165
        Me.txtNameMTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(273, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 13)
        Me.Label4.TabIndex = 163
        Me.Label4.Text = "تا:"
        '
        'txtCodeMFrom
        '
        Me.txtCodeMFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCodeMFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Style2
        Me.txtCodeMFrom.Location = New System.Drawing.Point(195, 27)
        Me.txtCodeMFrom.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtCodeMFrom.MaxLength = 6
        Me.txtCodeMFrom.MoveWithEnter = False
        Me.txtCodeMFrom.Name = "txtCodeMFrom"
        Me.txtCodeMFrom.ReadOnly = False
        Me.txtCodeMFrom.Size = New System.Drawing.Size(73, 23)
        Me.txtCodeMFrom.TabIndex = 0
        '
        'txtNameMFrom
        '
        Me.txtNameMFrom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNameMFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtNameMFrom.Location = New System.Drawing.Point(9, 27)
        Me.txtNameMFrom.Name = "txtNameMFrom"
        Me.txtNameMFrom.Size = New System.Drawing.Size(183, 22)
        Me.txtNameMFrom.TabIndex = 162
        Me.txtNameMFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(273, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 13)
        Me.Label8.TabIndex = 160
        Me.Label8.Text = "از کد:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtBarnameh)
        Me.GroupBox2.Controls.Add(Me.txtMashin)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 269)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(340, 88)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "شماره بارنامه و ماشین:"
        '
        'txtBarnameh
        '
        Me.txtBarnameh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBarnameh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBarnameh.FlatComboStyle = Component_Library.MaskTextBox.styles.Style2
        Me.txtBarnameh.Location = New System.Drawing.Point(9, 24)
        Me.txtBarnameh.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtBarnameh.MaxFixLength = 0
        Me.txtBarnameh.MaxFloatLength = 0
        Me.txtBarnameh.MaxLength = 30
        Me.txtBarnameh.MaxValue = Nothing
        Me.txtBarnameh.MinValue = Nothing
        Me.txtBarnameh.MoveWithEnter = False
        Me.txtBarnameh.Name = "txtBarnameh"
        Me.txtBarnameh.Size = New System.Drawing.Size(159, 21)
        Me.txtBarnameh.TabIndex = 14
        '
        'txtMashin
        '
        Me.txtMashin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMashin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMashin.FlatComboStyle = Component_Library.MaskTextBox.styles.Style2
        Me.txtMashin.Location = New System.Drawing.Point(9, 53)
        Me.txtMashin.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtMashin.MaxFixLength = 0
        Me.txtMashin.MaxFloatLength = 0
        Me.txtMashin.MaxLength = 20
        Me.txtMashin.MaxValue = Nothing
        Me.txtMashin.MinValue = Nothing
        Me.txtMashin.MoveWithEnter = False
        Me.txtMashin.Name = "txtMashin"
        Me.txtMashin.Size = New System.Drawing.Size(159, 21)
        Me.txtMashin.TabIndex = 13
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(171, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "شماره ماشین:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(171, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "شماره بارنامه:"
        '
        'barRptIO
        '
        Me.AcceptButton = Me.btnPrint
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(355, 397)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.grpCodes)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "barRptIO"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "گزارش خروجی بار"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.grpCodes.ResumeLayout(False)
        Me.grpCodes.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnPrint As Component_Library.MaskButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents grpCodes As System.Windows.Forms.GroupBox
    Friend WithEvents txtCodeKTo As Component_Library.PopupComboBox
    Friend WithEvents txtNameKTo As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCodeKFrom As Component_Library.PopupComboBox
    Friend WithEvents txtNameKFrom As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCodeMTo As Component_Library.PopupComboBox
    Friend WithEvents txtNameMTo As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCodeMFrom As Component_Library.PopupComboBox
    Friend WithEvents txtNameMFrom As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtBarnameh As Component_Library.MaskTextBox
    Friend WithEvents txtMashin As Component_Library.MaskTextBox
End Class
