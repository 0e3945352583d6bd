<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgEmpKarkard1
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
        Me.Label26 = New System.Windows.Forms.Label
        Me.txt_tatilkari = New Component_Library.MaskTextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtNobatDay3 = New Component_Library.MaskTextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtNobatDay2 = New Component_Library.MaskTextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtDate4 = New Component_Library.PopupComboBox
        Me.txtMrkz = New System.Windows.Forms.Label
        Me.lblm = New System.Windows.Forms.Label
        Me.txtMab4 = New Component_Library.MaskTextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtNobatDay1 = New Component_Library.MaskTextBox
        Me.txtVhd = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtEzafKar = New Component_Library.MaskTextBox
        Me.txtDate1 = New Component_Library.PopupComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtPrson = New System.Windows.Forms.Label
        Me.cmbPrson = New Component_Library.PopupComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.cmbMonth = New Component_Library.CustomComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtYear = New System.Windows.Forms.NumericUpDown
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtDay = New Component_Library.MaskTextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtTitleMab = New System.Windows.Forms.Label
        Me.txtDate3 = New Component_Library.PopupComboBox
        Me.txtDate2 = New Component_Library.PopupComboBox
        Me.txtMab3 = New Component_Library.MaskTextBox
        Me.txtMab2 = New Component_Library.MaskTextBox
        Me.txtMab1 = New Component_Library.MaskTextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtShabDay = New Component_Library.MaskTextBox
        Me.Label6 = New System.Windows.Forms.Label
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
        Me.btnCancel.Location = New System.Drawing.Point(336, 356)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Exit
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Red
        Me.btnCancel.Size = New System.Drawing.Size(95, 24)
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
        Me.btnOK.Location = New System.Drawing.Point(437, 356)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.OK
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Red
        Me.btnOK.Size = New System.Drawing.Size(92, 24)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "تایید"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'grpField
        '
        Me.grpField.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpField.Controls.Add(Me.Label26)
        Me.grpField.Controls.Add(Me.txt_tatilkari)
        Me.grpField.Controls.Add(Me.Label28)
        Me.grpField.Controls.Add(Me.txtNobatDay3)
        Me.grpField.Controls.Add(Me.Label16)
        Me.grpField.Controls.Add(Me.Label17)
        Me.grpField.Controls.Add(Me.txtNobatDay2)
        Me.grpField.Controls.Add(Me.Label4)
        Me.grpField.Controls.Add(Me.Label5)
        Me.grpField.Controls.Add(Me.Label21)
        Me.grpField.Controls.Add(Me.Label24)
        Me.grpField.Controls.Add(Me.txtDate4)
        Me.grpField.Controls.Add(Me.txtMrkz)
        Me.grpField.Controls.Add(Me.lblm)
        Me.grpField.Controls.Add(Me.txtMab4)
        Me.grpField.Controls.Add(Me.Label15)
        Me.grpField.Controls.Add(Me.Label14)
        Me.grpField.Controls.Add(Me.txtNobatDay1)
        Me.grpField.Controls.Add(Me.txtVhd)
        Me.grpField.Controls.Add(Me.Label27)
        Me.grpField.Controls.Add(Me.txtEzafKar)
        Me.grpField.Controls.Add(Me.txtDate1)
        Me.grpField.Controls.Add(Me.Label25)
        Me.grpField.Controls.Add(Me.Label23)
        Me.grpField.Controls.Add(Me.Label22)
        Me.grpField.Controls.Add(Me.txtPrson)
        Me.grpField.Controls.Add(Me.cmbPrson)
        Me.grpField.Controls.Add(Me.Label18)
        Me.grpField.Controls.Add(Me.cmbMonth)
        Me.grpField.Controls.Add(Me.Label19)
        Me.grpField.Controls.Add(Me.txtYear)
        Me.grpField.Controls.Add(Me.Label20)
        Me.grpField.Controls.Add(Me.txtDay)
        Me.grpField.Controls.Add(Me.Label11)
        Me.grpField.Controls.Add(Me.txtTitleMab)
        Me.grpField.Controls.Add(Me.txtDate3)
        Me.grpField.Controls.Add(Me.txtDate2)
        Me.grpField.Controls.Add(Me.txtMab3)
        Me.grpField.Controls.Add(Me.txtMab2)
        Me.grpField.Controls.Add(Me.txtMab1)
        Me.grpField.Controls.Add(Me.Label8)
        Me.grpField.Controls.Add(Me.Label9)
        Me.grpField.Controls.Add(Me.Label7)
        Me.grpField.Controls.Add(Me.Label13)
        Me.grpField.Controls.Add(Me.Label3)
        Me.grpField.Controls.Add(Me.Label10)
        Me.grpField.Controls.Add(Me.Label12)
        Me.grpField.Controls.Add(Me.Label2)
        Me.grpField.Controls.Add(Me.Label1)
        Me.grpField.Controls.Add(Me.txtShabDay)
        Me.grpField.Controls.Add(Me.Label6)
        Me.grpField.ForeColor = System.Drawing.Color.Olive
        Me.grpField.Location = New System.Drawing.Point(9, 9)
        Me.grpField.Name = "grpField"
        Me.grpField.Size = New System.Drawing.Size(526, 331)
        Me.grpField.TabIndex = 0
        Me.grpField.TabStop = False
        Me.grpField.Text = "کارکرد پرسنل"
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(352, 286)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 14)
        Me.Label26.TabIndex = 76
        Me.Label26.Text = "ساعت"
        '
        'txt_tatilkari
        '
        Me.txt_tatilkari.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txt_tatilkari.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_tatilkari.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txt_tatilkari.Location = New System.Drawing.Point(395, 284)
        Me.txt_tatilkari.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txt_tatilkari.MaxFixLength = 0
        Me.txt_tatilkari.MaxFloatLength = 0
        Me.txt_tatilkari.MaxLength = 3
        Me.txt_tatilkari.MaxValue = "31"
        Me.txt_tatilkari.MinValue = "0"
        Me.txt_tatilkari.MoveWithEnter = False
        Me.txt_tatilkari.Name = "txt_tatilkari"
        Me.txt_tatilkari.Size = New System.Drawing.Size(49, 22)
        Me.txt_tatilkari.TabIndex = 74
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(448, 288)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(69, 14)
        Me.Label28.TabIndex = 75
        Me.Label28.Text = "تعطیل کاری:"
        '
        'txtNobatDay3
        '
        Me.txtNobatDay3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtNobatDay3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNobatDay3.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtNobatDay3.Location = New System.Drawing.Point(395, 256)
        Me.txtNobatDay3.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtNobatDay3.MaxFixLength = 0
        Me.txtNobatDay3.MaxFloatLength = 0
        Me.txtNobatDay3.MaxLength = 2
        Me.txtNobatDay3.MaxValue = Nothing
        Me.txtNobatDay3.MinValue = Nothing
        Me.txtNobatDay3.MoveWithEnter = False
        Me.txtNobatDay3.Name = "txtNobatDay3"
        Me.txtNobatDay3.Size = New System.Drawing.Size(49, 22)
        Me.txtNobatDay3.TabIndex = 7
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(371, 261)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 14)
        Me.Label16.TabIndex = 70
        Me.Label16.Text = "روز"
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(448, 262)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(68, 14)
        Me.Label17.TabIndex = 69
        Me.Label17.Text = "نوبت کاری3:"
        '
        'txtNobatDay2
        '
        Me.txtNobatDay2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtNobatDay2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNobatDay2.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtNobatDay2.Location = New System.Drawing.Point(395, 230)
        Me.txtNobatDay2.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtNobatDay2.MaxFixLength = 0
        Me.txtNobatDay2.MaxFloatLength = 0
        Me.txtNobatDay2.MaxLength = 2
        Me.txtNobatDay2.MaxValue = Nothing
        Me.txtNobatDay2.MinValue = Nothing
        Me.txtNobatDay2.MoveWithEnter = False
        Me.txtNobatDay2.Name = "txtNobatDay2"
        Me.txtNobatDay2.Size = New System.Drawing.Size(49, 22)
        Me.txtNobatDay2.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(371, 235)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 14)
        Me.Label4.TabIndex = 67
        Me.Label4.Text = "روز"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(448, 236)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 14)
        Me.Label5.TabIndex = 66
        Me.Label5.Text = "نوبت کاری2:"
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(371, 128)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(20, 14)
        Me.Label21.TabIndex = 64
        Me.Label21.Text = "روز"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(239, 98)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(34, 14)
        Me.Label24.TabIndex = 60
        Me.Label24.Text = "واحد:"
        '
        'txtDate4
        '
        Me.txtDate4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtDate4.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtDate4.Location = New System.Drawing.Point(2, 215)
        Me.txtDate4.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDate4.MaxLength = 32767
        Me.txtDate4.MoveWithEnter = False
        Me.txtDate4.Name = "txtDate4"
        Me.txtDate4.ReadOnly = False
        Me.txtDate4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDate4.Size = New System.Drawing.Size(90, 24)
        Me.txtDate4.TabIndex = 15
        '
        'txtMrkz
        '
        Me.txtMrkz.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtMrkz.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtMrkz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtMrkz.Location = New System.Drawing.Point(301, 94)
        Me.txtMrkz.Name = "txtMrkz"
        Me.txtMrkz.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMrkz.Size = New System.Drawing.Size(143, 21)
        Me.txtMrkz.TabIndex = 59
        Me.txtMrkz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblm
        '
        Me.lblm.AutoSize = True
        Me.lblm.ForeColor = System.Drawing.Color.Black
        Me.lblm.Location = New System.Drawing.Point(448, 98)
        Me.lblm.Name = "lblm"
        Me.lblm.Size = New System.Drawing.Size(33, 14)
        Me.lblm.TabIndex = 58
        Me.lblm.Text = "مرکز:"
        '
        'txtMab4
        '
        Me.txtMab4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtMab4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMab4.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtMab4.Location = New System.Drawing.Point(138, 216)
        Me.txtMab4.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtMab4.MaxFixLength = 0
        Me.txtMab4.MaxFloatLength = 0
        Me.txtMab4.MaxLength = 12
        Me.txtMab4.MaxValue = Nothing
        Me.txtMab4.MinValue = Nothing
        Me.txtMab4.MoveWithEnter = False
        Me.txtMab4.Name = "txtMab4"
        Me.txtMab4.Size = New System.Drawing.Size(97, 22)
        Me.txtMab4.TabIndex = 14
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(96, 220)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(33, 14)
        Me.Label15.TabIndex = 36
        Me.Label15.Text = "تاریخ:"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(239, 220)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 14)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "مبلغ مساعده 4:"
        '
        'txtNobatDay1
        '
        Me.txtNobatDay1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtNobatDay1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNobatDay1.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtNobatDay1.Location = New System.Drawing.Point(395, 204)
        Me.txtNobatDay1.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtNobatDay1.MaxFixLength = 0
        Me.txtNobatDay1.MaxFloatLength = 0
        Me.txtNobatDay1.MaxLength = 2
        Me.txtNobatDay1.MaxValue = Nothing
        Me.txtNobatDay1.MinValue = Nothing
        Me.txtNobatDay1.MoveWithEnter = False
        Me.txtNobatDay1.Name = "txtNobatDay1"
        Me.txtNobatDay1.Size = New System.Drawing.Size(49, 22)
        Me.txtNobatDay1.TabIndex = 5
        '
        'txtVhd
        '
        Me.txtVhd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtVhd.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtVhd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtVhd.Location = New System.Drawing.Point(14, 94)
        Me.txtVhd.Name = "txtVhd"
        Me.txtVhd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtVhd.Size = New System.Drawing.Size(221, 21)
        Me.txtVhd.TabIndex = 61
        Me.txtVhd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(371, 209)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(20, 14)
        Me.Label27.TabIndex = 63
        Me.Label27.Text = "روز"
        '
        'txtEzafKar
        '
        Me.txtEzafKar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtEzafKar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEzafKar.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtEzafKar.Location = New System.Drawing.Point(395, 152)
        Me.txtEzafKar.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtEzafKar.MaxFixLength = 0
        Me.txtEzafKar.MaxFloatLength = 0
        Me.txtEzafKar.MaxLength = 3
        Me.txtEzafKar.MaxValue = Nothing
        Me.txtEzafKar.MinValue = Nothing
        Me.txtEzafKar.MoveWithEnter = False
        Me.txtEzafKar.Name = "txtEzafKar"
        Me.txtEzafKar.Size = New System.Drawing.Size(49, 22)
        Me.txtEzafKar.TabIndex = 3
        '
        'txtDate1
        '
        Me.txtDate1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtDate1.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtDate1.Location = New System.Drawing.Point(3, 125)
        Me.txtDate1.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDate1.MaxLength = 32767
        Me.txtDate1.MoveWithEnter = False
        Me.txtDate1.Name = "txtDate1"
        Me.txtDate1.ReadOnly = False
        Me.txtDate1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDate1.Size = New System.Drawing.Size(90, 24)
        Me.txtDate1.TabIndex = 9
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(5, 236)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(349, 19)
        Me.Label25.TabIndex = 19
        Me.Label25.Text = "__________________________________"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(350, 156)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(41, 14)
        Me.Label23.TabIndex = 60
        Me.Label23.Text = "ساعت"
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(371, 184)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(20, 14)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "روز"
        '
        'txtPrson
        '
        Me.txtPrson.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtPrson.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtPrson.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtPrson.Location = New System.Drawing.Point(14, 62)
        Me.txtPrson.Name = "txtPrson"
        Me.txtPrson.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPrson.Size = New System.Drawing.Size(334, 22)
        Me.txtPrson.TabIndex = 51
        Me.txtPrson.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbPrson
        '
        Me.cmbPrson.AccessibleDescription = ""
        Me.cmbPrson.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbPrson.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbPrson.Location = New System.Drawing.Point(352, 62)
        Me.cmbPrson.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbPrson.MaxLength = 5
        Me.cmbPrson.MoveWithEnter = False
        Me.cmbPrson.Name = "cmbPrson"
        Me.cmbPrson.ReadOnly = False
        Me.cmbPrson.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbPrson.Size = New System.Drawing.Size(92, 24)
        Me.cmbPrson.TabIndex = 1
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(448, 65)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(68, 14)
        Me.Label18.TabIndex = 50
        Me.Label18.Text = "کد پرسنلی:"
        '
        'cmbMonth
        '
        Me.cmbMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMonth.Enabled = False
        Me.cmbMonth.FlatComboStyle = Component_Library.CustomComboBox.styles.Flat
        Me.cmbMonth.FormattingEnabled = True
        Me.cmbMonth.Items.AddRange(New Object() {"فروردین", "اردیبهشت", "خرداد", "تیر ", "مرداد", "شهریور", "مهر ", "آبان", "آذر ", "دی", "بهمن", "اسفند"})
        Me.cmbMonth.Location = New System.Drawing.Point(239, 26)
        Me.cmbMonth.Name = "cmbMonth"
        Me.cmbMonth.Size = New System.Drawing.Size(103, 22)
        Me.cmbMonth.TabIndex = 0
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(346, 30)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(27, 14)
        Me.Label19.TabIndex = 49
        Me.Label19.Text = "ماه:"
        '
        'txtYear
        '
        Me.txtYear.Enabled = False
        Me.txtYear.Location = New System.Drawing.Point(390, 26)
        Me.txtYear.Maximum = New Decimal(New Integer() {1499, 0, 0, 0})
        Me.txtYear.Minimum = New Decimal(New Integer() {1355, 0, 0, 0})
        Me.txtYear.Name = "txtYear"
        Me.txtYear.ReadOnly = True
        Me.txtYear.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtYear.Size = New System.Drawing.Size(54, 22)
        Me.txtYear.TabIndex = 0
        Me.txtYear.Value = New Decimal(New Integer() {1397, 0, 0, 0})
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(448, 30)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(35, 14)
        Me.Label20.TabIndex = 48
        Me.Label20.Text = "سال:"
        '
        'txtDay
        '
        Me.txtDay.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtDay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtDay.Location = New System.Drawing.Point(395, 126)
        Me.txtDay.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtDay.MaxFixLength = 0
        Me.txtDay.MaxFloatLength = 0
        Me.txtDay.MaxLength = 2
        Me.txtDay.MaxValue = "31"
        Me.txtDay.MinValue = "0"
        Me.txtDay.MoveWithEnter = False
        Me.txtDay.Name = "txtDay"
        Me.txtDay.Size = New System.Drawing.Size(49, 22)
        Me.txtDay.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(448, 130)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 14)
        Me.Label11.TabIndex = 44
        Me.Label11.Text = "روز کارکرد:"
        '
        'txtTitleMab
        '
        Me.txtTitleMab.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTitleMab.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtTitleMab.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleMab.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleMab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtTitleMab.Location = New System.Drawing.Point(138, 264)
        Me.txtTitleMab.Name = "txtTitleMab"
        Me.txtTitleMab.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleMab.Size = New System.Drawing.Size(97, 20)
        Me.txtTitleMab.TabIndex = 20
        '
        'txtDate3
        '
        Me.txtDate3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtDate3.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtDate3.Location = New System.Drawing.Point(2, 185)
        Me.txtDate3.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDate3.MaxLength = 32767
        Me.txtDate3.MoveWithEnter = False
        Me.txtDate3.Name = "txtDate3"
        Me.txtDate3.ReadOnly = False
        Me.txtDate3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDate3.Size = New System.Drawing.Size(90, 24)
        Me.txtDate3.TabIndex = 13
        '
        'txtDate2
        '
        Me.txtDate2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtDate2.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtDate2.Location = New System.Drawing.Point(2, 155)
        Me.txtDate2.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDate2.MaxLength = 32767
        Me.txtDate2.MoveWithEnter = False
        Me.txtDate2.Name = "txtDate2"
        Me.txtDate2.ReadOnly = False
        Me.txtDate2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDate2.Size = New System.Drawing.Size(90, 24)
        Me.txtDate2.TabIndex = 11
        '
        'txtMab3
        '
        Me.txtMab3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtMab3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMab3.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtMab3.Location = New System.Drawing.Point(138, 184)
        Me.txtMab3.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtMab3.MaxFixLength = 0
        Me.txtMab3.MaxFloatLength = 0
        Me.txtMab3.MaxLength = 12
        Me.txtMab3.MaxValue = Nothing
        Me.txtMab3.MinValue = Nothing
        Me.txtMab3.MoveWithEnter = False
        Me.txtMab3.Name = "txtMab3"
        Me.txtMab3.Size = New System.Drawing.Size(97, 22)
        Me.txtMab3.TabIndex = 12
        '
        'txtMab2
        '
        Me.txtMab2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtMab2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMab2.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtMab2.Location = New System.Drawing.Point(138, 155)
        Me.txtMab2.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtMab2.MaxFixLength = 0
        Me.txtMab2.MaxFloatLength = 0
        Me.txtMab2.MaxLength = 12
        Me.txtMab2.MaxValue = Nothing
        Me.txtMab2.MinValue = Nothing
        Me.txtMab2.MoveWithEnter = False
        Me.txtMab2.Name = "txtMab2"
        Me.txtMab2.Size = New System.Drawing.Size(97, 22)
        Me.txtMab2.TabIndex = 10
        '
        'txtMab1
        '
        Me.txtMab1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtMab1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMab1.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtMab1.Location = New System.Drawing.Point(138, 126)
        Me.txtMab1.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtMab1.MaxFixLength = 0
        Me.txtMab1.MaxFloatLength = 0
        Me.txtMab1.MaxLength = 12
        Me.txtMab1.MaxValue = Nothing
        Me.txtMab1.MinValue = Nothing
        Me.txtMab1.MoveWithEnter = False
        Me.txtMab1.Name = "txtMab1"
        Me.txtMab1.Size = New System.Drawing.Size(97, 22)
        Me.txtMab1.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(239, 267)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 14)
        Me.Label8.TabIndex = 37
        Me.Label8.Text = "جمع مساعده:"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(96, 188)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 14)
        Me.Label9.TabIndex = 35
        Me.Label9.Text = "تاریخ:"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(96, 159)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 14)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "تاریخ:"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(239, 188)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 14)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "مبلغ مساعده 3:"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(96, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 14)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "تاریخ:"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(239, 130)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 14)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "مبلغ مساعده 1:"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(239, 159)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 14)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "مبلغ مساعده 2:"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(448, 210)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 14)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "نوبت کاری1:"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(448, 156)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 14)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "اضافه کاری:"
        '
        'txtShabDay
        '
        Me.txtShabDay.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtShabDay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShabDay.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtShabDay.Location = New System.Drawing.Point(395, 178)
        Me.txtShabDay.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtShabDay.MaxFixLength = 0
        Me.txtShabDay.MaxFloatLength = 0
        Me.txtShabDay.MaxLength = 2
        Me.txtShabDay.MaxValue = Nothing
        Me.txtShabDay.MinValue = Nothing
        Me.txtShabDay.MoveWithEnter = False
        Me.txtShabDay.Name = "txtShabDay"
        Me.txtShabDay.Size = New System.Drawing.Size(49, 22)
        Me.txtShabDay.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(448, 183)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 14)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "شبکاری:"
        '
        'dlgEmpKarkard1
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(548, 392)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grpField)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgEmpKarkard1"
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
    Friend WithEvents txtShabDay As Component_Library.MaskTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtNobatDay1 As Component_Library.MaskTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtMab4 As Component_Library.MaskTextBox
    Friend WithEvents txtMab3 As Component_Library.MaskTextBox
    Friend WithEvents txtMab2 As Component_Library.MaskTextBox
    Friend WithEvents txtMab1 As Component_Library.MaskTextBox
    Friend WithEvents txtDate4 As Component_Library.PopupComboBox
    Friend WithEvents txtDate3 As Component_Library.PopupComboBox
    Friend WithEvents txtDate2 As Component_Library.PopupComboBox
    Friend WithEvents txtTitleMab As System.Windows.Forms.Label
    Friend WithEvents txtDay As Component_Library.MaskTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtPrson As System.Windows.Forms.Label
    Friend WithEvents cmbPrson As Component_Library.PopupComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cmbMonth As Component_Library.CustomComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtYear As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtDate1 As Component_Library.PopupComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtEzafKar As Component_Library.MaskTextBox
    Friend WithEvents txtVhd As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtMrkz As System.Windows.Forms.Label
    Friend WithEvents lblm As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtNobatDay2 As Component_Library.MaskTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtNobatDay3 As Component_Library.MaskTextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txt_tatilkari As Component_Library.MaskTextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
End Class
