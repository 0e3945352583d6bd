<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgEmpEstekhdam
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
        Me.txtZribNobtKari3 = New Component_Library.MaskTextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtBikary = New Component_Library.MaskTextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtZribNobtKari2 = New Component_Library.MaskTextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtZribBes = New Component_Library.MaskTextBox
        Me.txtZribNobtKari1 = New Component_Library.MaskTextBox
        Me.txtMaxEzaf = New Component_Library.MaskTextBox
        Me.txtZribEzafkr = New Component_Library.MaskTextBox
        Me.txtMaxMor = New Component_Library.MaskTextBox
        Me.txtZribShabKari = New Component_Library.MaskTextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.chkTarmim = New System.Windows.Forms.CheckBox
        Me.txtBimeh = New Component_Library.MaskTextBox
        Me.txtKarfrma = New Component_Library.MaskTextBox
        Me.txtKolKar = New Component_Library.MaskTextBox
        Me.txtDarsadMaliyat = New Component_Library.MaskTextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtMinHogh = New Component_Library.MaskTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtMaxBimeh = New Component_Library.MaskTextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtMinBimeh = New Component_Library.MaskTextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.chkMaliyat = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtName = New Component_Library.MaskTextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtMaxKar = New Component_Library.MaskTextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtMoafMaliat = New Component_Library.MaskTextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtMaxEdi = New Component_Library.MaskTextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txttatilkari = New Component_Library.MaskTextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.Salmon
        Me.btnOK.ForeColor = System.Drawing.Color.Maroon
        Me.btnOK.Location = New System.Drawing.Point(655, 351)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.OK
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Ultra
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
        Me.btnCancel.Location = New System.Drawing.Point(549, 351)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.OK
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Ultra
        Me.btnCancel.Size = New System.Drawing.Size(99, 25)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(591, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 14)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "کد استخدام:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(306, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 14)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "عنوان استخدام:"
        '
        'txtCode
        '
        Me.txtCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCode.FlatComboStyle = Component_Library.MaskTextBox.styles.WindowsFrom
        Me.txtCode.Location = New System.Drawing.Point(510, 22)
        Me.txtCode.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtCode.MaxFixLength = 0
        Me.txtCode.MaxFloatLength = 0
        Me.txtCode.MaxLength = 2
        Me.txtCode.MaxValue = Nothing
        Me.txtCode.MinValue = Nothing
        Me.txtCode.MoveWithEnter = False
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(79, 22)
        Me.txtCode.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txttatilkari)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.txtZribNobtKari3)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.txtBikary)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.txtZribNobtKari2)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.txtZribBes)
        Me.GroupBox1.Controls.Add(Me.txtZribNobtKari1)
        Me.GroupBox1.Controls.Add(Me.txtMaxEzaf)
        Me.GroupBox1.Controls.Add(Me.txtZribEzafkr)
        Me.GroupBox1.Controls.Add(Me.txtMaxMor)
        Me.GroupBox1.Controls.Add(Me.txtZribShabKari)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.chkTarmim)
        Me.GroupBox1.Controls.Add(Me.txtBimeh)
        Me.GroupBox1.Controls.Add(Me.txtKarfrma)
        Me.GroupBox1.Controls.Add(Me.txtKolKar)
        Me.GroupBox1.Controls.Add(Me.txtDarsadMaliyat)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtMinHogh)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtMaxBimeh)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtMinBimeh)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.chkMaliyat)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtCode)
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(747, 271)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'txtZribNobtKari3
        '
        Me.txtZribNobtKari3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZribNobtKari3.FlatComboStyle = Component_Library.MaskTextBox.styles.WindowsFrom
        Me.txtZribNobtKari3.Location = New System.Drawing.Point(36, 158)
        Me.txtZribNobtKari3.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtZribNobtKari3.MaxFixLength = 3
        Me.txtZribNobtKari3.MaxFloatLength = 2
        Me.txtZribNobtKari3.MaxLength = 5
        Me.txtZribNobtKari3.MaxValue = "99"
        Me.txtZribNobtKari3.MinValue = Nothing
        Me.txtZribNobtKari3.MoveWithEnter = False
        Me.txtZribNobtKari3.Name = "txtZribNobtKari3"
        Me.txtZribNobtKari3.Size = New System.Drawing.Size(47, 22)
        Me.txtZribNobtKari3.TabIndex = 16
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(15, 162)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(19, 14)
        Me.Label27.TabIndex = 72
        Me.Label27.Text = "%"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(85, 165)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(100, 14)
        Me.Label28.TabIndex = 71
        Me.Label28.Text = "ضریب نوبت کاری3:"
        '
        'txtBikary
        '
        Me.txtBikary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBikary.FlatComboStyle = Component_Library.MaskTextBox.styles.WindowsFrom
        Me.txtBikary.Location = New System.Drawing.Point(257, 102)
        Me.txtBikary.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtBikary.MaxFixLength = 3
        Me.txtBikary.MaxFloatLength = 2
        Me.txtBikary.MaxLength = 5
        Me.txtBikary.MaxValue = "99"
        Me.txtBikary.MinValue = Nothing
        Me.txtBikary.MoveWithEnter = False
        Me.txtBikary.Name = "txtBikary"
        Me.txtBikary.Size = New System.Drawing.Size(47, 22)
        Me.txtBikary.TabIndex = 9
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(306, 106)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(97, 14)
        Me.Label14.TabIndex = 47
        Me.Label14.Text = "درصد بیمه بیکاری:"
        '
        'txtZribNobtKari2
        '
        Me.txtZribNobtKari2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZribNobtKari2.FlatComboStyle = Component_Library.MaskTextBox.styles.WindowsFrom
        Me.txtZribNobtKari2.Location = New System.Drawing.Point(36, 130)
        Me.txtZribNobtKari2.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtZribNobtKari2.MaxFixLength = 3
        Me.txtZribNobtKari2.MaxFloatLength = 2
        Me.txtZribNobtKari2.MaxLength = 5
        Me.txtZribNobtKari2.MaxValue = "99"
        Me.txtZribNobtKari2.MinValue = Nothing
        Me.txtZribNobtKari2.MoveWithEnter = False
        Me.txtZribNobtKari2.Name = "txtZribNobtKari2"
        Me.txtZribNobtKari2.Size = New System.Drawing.Size(47, 22)
        Me.txtZribNobtKari2.TabIndex = 15
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(236, 105)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(19, 14)
        Me.Label16.TabIndex = 56
        Me.Label16.Text = "%"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(15, 134)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(19, 14)
        Me.Label22.TabIndex = 69
        Me.Label22.Text = "%"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(85, 135)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 14)
        Me.Label23.TabIndex = 68
        Me.Label23.Text = "ضریب نوبت کاری2:"
        '
        'txtZribBes
        '
        Me.txtZribBes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZribBes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZribBes.FlatComboStyle = Component_Library.MaskTextBox.styles.WindowsFrom
        Me.txtZribBes.Location = New System.Drawing.Point(481, 214)
        Me.txtZribBes.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtZribBes.MaxFixLength = 0
        Me.txtZribBes.MaxFloatLength = 0
        Me.txtZribBes.MaxLength = 1
        Me.txtZribBes.MaxValue = "99"
        Me.txtZribBes.MinValue = Nothing
        Me.txtZribBes.MoveWithEnter = False
        Me.txtZribBes.Name = "txtZribBes"
        Me.txtZribBes.Size = New System.Drawing.Size(108, 22)
        Me.txtZribBes.TabIndex = 7
        '
        'txtZribNobtKari1
        '
        Me.txtZribNobtKari1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZribNobtKari1.FlatComboStyle = Component_Library.MaskTextBox.styles.WindowsFrom
        Me.txtZribNobtKari1.Location = New System.Drawing.Point(36, 102)
        Me.txtZribNobtKari1.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtZribNobtKari1.MaxFixLength = 3
        Me.txtZribNobtKari1.MaxFloatLength = 2
        Me.txtZribNobtKari1.MaxLength = 5
        Me.txtZribNobtKari1.MaxValue = "99"
        Me.txtZribNobtKari1.MinValue = Nothing
        Me.txtZribNobtKari1.MoveWithEnter = False
        Me.txtZribNobtKari1.Name = "txtZribNobtKari1"
        Me.txtZribNobtKari1.Size = New System.Drawing.Size(47, 22)
        Me.txtZribNobtKari1.TabIndex = 14
        '
        'txtMaxEzaf
        '
        Me.txtMaxEzaf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMaxEzaf.FlatComboStyle = Component_Library.MaskTextBox.styles.WindowsFrom
        Me.txtMaxEzaf.Location = New System.Drawing.Point(36, 186)
        Me.txtMaxEzaf.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtMaxEzaf.MaxFixLength = 0
        Me.txtMaxEzaf.MaxFloatLength = 0
        Me.txtMaxEzaf.MaxLength = 3
        Me.txtMaxEzaf.MaxValue = Nothing
        Me.txtMaxEzaf.MinValue = Nothing
        Me.txtMaxEzaf.MoveWithEnter = False
        Me.txtMaxEzaf.Name = "txtMaxEzaf"
        Me.txtMaxEzaf.Size = New System.Drawing.Size(47, 22)
        Me.txtMaxEzaf.TabIndex = 17
        '
        'txtZribEzafkr
        '
        Me.txtZribEzafkr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZribEzafkr.FlatComboStyle = Component_Library.MaskTextBox.styles.WindowsFrom
        Me.txtZribEzafkr.Location = New System.Drawing.Point(257, 214)
        Me.txtZribEzafkr.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtZribEzafkr.MaxFixLength = 3
        Me.txtZribEzafkr.MaxFloatLength = 2
        Me.txtZribEzafkr.MaxLength = 5
        Me.txtZribEzafkr.MaxValue = "99"
        Me.txtZribEzafkr.MinValue = Nothing
        Me.txtZribEzafkr.MoveWithEnter = False
        Me.txtZribEzafkr.Name = "txtZribEzafkr"
        Me.txtZribEzafkr.Size = New System.Drawing.Size(47, 22)
        Me.txtZribEzafkr.TabIndex = 13
        '
        'txtMaxMor
        '
        Me.txtMaxMor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMaxMor.FlatComboStyle = Component_Library.MaskTextBox.styles.WindowsFrom
        Me.txtMaxMor.Location = New System.Drawing.Point(36, 214)
        Me.txtMaxMor.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtMaxMor.MaxFixLength = 0
        Me.txtMaxMor.MaxFloatLength = 0
        Me.txtMaxMor.MaxLength = 3
        Me.txtMaxMor.MaxValue = Nothing
        Me.txtMaxMor.MinValue = Nothing
        Me.txtMaxMor.MoveWithEnter = False
        Me.txtMaxMor.Name = "txtMaxMor"
        Me.txtMaxMor.Size = New System.Drawing.Size(47, 22)
        Me.txtMaxMor.TabIndex = 18
        '
        'txtZribShabKari
        '
        Me.txtZribShabKari.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZribShabKari.FlatComboStyle = Component_Library.MaskTextBox.styles.WindowsFrom
        Me.txtZribShabKari.Location = New System.Drawing.Point(257, 186)
        Me.txtZribShabKari.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtZribShabKari.MaxFixLength = 3
        Me.txtZribShabKari.MaxFloatLength = 2
        Me.txtZribShabKari.MaxLength = 5
        Me.txtZribShabKari.MaxValue = "99"
        Me.txtZribShabKari.MinValue = Nothing
        Me.txtZribShabKari.MoveWithEnter = False
        Me.txtZribShabKari.Name = "txtZribShabKari"
        Me.txtZribShabKari.Size = New System.Drawing.Size(47, 22)
        Me.txtZribShabKari.TabIndex = 12
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(15, 105)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(19, 14)
        Me.Label25.TabIndex = 65
        Me.Label25.Text = "%"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(236, 217)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(19, 14)
        Me.Label26.TabIndex = 64
        Me.Label26.Text = "%"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(236, 189)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(19, 14)
        Me.Label21.TabIndex = 63
        Me.Label21.Text = "%"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(306, 190)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(94, 14)
        Me.Label20.TabIndex = 62
        Me.Label20.Text = "ضریب شب کاری:"
        '
        'chkTarmim
        '
        Me.chkTarmim.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkTarmim.AutoSize = True
        Me.chkTarmim.Location = New System.Drawing.Point(497, 190)
        Me.chkTarmim.Name = "chkTarmim"
        Me.chkTarmim.Size = New System.Drawing.Size(145, 18)
        Me.chkTarmim.TabIndex = 6
        Me.chkTarmim.Text = "ترمیم حقوق اعمال شود"
        Me.chkTarmim.UseVisualStyleBackColor = True
        '
        'txtBimeh
        '
        Me.txtBimeh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBimeh.FlatComboStyle = Component_Library.MaskTextBox.styles.WindowsFrom
        Me.txtBimeh.Location = New System.Drawing.Point(257, 130)
        Me.txtBimeh.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtBimeh.MaxFixLength = 3
        Me.txtBimeh.MaxFloatLength = 2
        Me.txtBimeh.MaxLength = 5
        Me.txtBimeh.MaxValue = "99"
        Me.txtBimeh.MinValue = Nothing
        Me.txtBimeh.MoveWithEnter = False
        Me.txtBimeh.Name = "txtBimeh"
        Me.txtBimeh.Size = New System.Drawing.Size(47, 22)
        Me.txtBimeh.TabIndex = 10
        '
        'txtKarfrma
        '
        Me.txtKarfrma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKarfrma.FlatComboStyle = Component_Library.MaskTextBox.styles.WindowsFrom
        Me.txtKarfrma.Location = New System.Drawing.Point(257, 158)
        Me.txtKarfrma.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtKarfrma.MaxFixLength = 3
        Me.txtKarfrma.MaxFloatLength = 2
        Me.txtKarfrma.MaxLength = 5
        Me.txtKarfrma.MaxValue = "99"
        Me.txtKarfrma.MinValue = Nothing
        Me.txtKarfrma.MoveWithEnter = False
        Me.txtKarfrma.Name = "txtKarfrma"
        Me.txtKarfrma.Size = New System.Drawing.Size(47, 22)
        Me.txtKarfrma.TabIndex = 11
        '
        'txtKolKar
        '
        Me.txtKolKar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKolKar.FlatComboStyle = Component_Library.MaskTextBox.styles.WindowsFrom
        Me.txtKolKar.Location = New System.Drawing.Point(36, 242)
        Me.txtKolKar.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtKolKar.MaxFixLength = 2
        Me.txtKolKar.MaxFloatLength = 2
        Me.txtKolKar.MaxLength = 0
        Me.txtKolKar.MaxValue = Nothing
        Me.txtKolKar.MinValue = Nothing
        Me.txtKolKar.MoveWithEnter = False
        Me.txtKolKar.Name = "txtKolKar"
        Me.txtKolKar.Size = New System.Drawing.Size(47, 22)
        Me.txtKolKar.TabIndex = 19
        '
        'txtDarsadMaliyat
        '
        Me.txtDarsadMaliyat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDarsadMaliyat.FlatComboStyle = Component_Library.MaskTextBox.styles.WindowsFrom
        Me.txtDarsadMaliyat.Location = New System.Drawing.Point(257, 74)
        Me.txtDarsadMaliyat.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtDarsadMaliyat.MaxFixLength = 3
        Me.txtDarsadMaliyat.MaxFloatLength = 2
        Me.txtDarsadMaliyat.MaxLength = 5
        Me.txtDarsadMaliyat.MaxValue = "int"
        Me.txtDarsadMaliyat.MinValue = Nothing
        Me.txtDarsadMaliyat.MoveWithEnter = False
        Me.txtDarsadMaliyat.Name = "txtDarsadMaliyat"
        Me.txtDarsadMaliyat.Size = New System.Drawing.Size(47, 22)
        Me.txtDarsadMaliyat.TabIndex = 8
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(236, 77)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(19, 14)
        Me.Label19.TabIndex = 59
        Me.Label19.Text = "%"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(236, 133)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(19, 14)
        Me.Label18.TabIndex = 58
        Me.Label18.Text = "%"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(236, 161)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(19, 14)
        Me.Label17.TabIndex = 57
        Me.Label17.Text = "%"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(85, 106)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 14)
        Me.Label4.TabIndex = 55
        Me.Label4.Text = "ضریب نوبت کاری1:"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(591, 219)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 14)
        Me.Label5.TabIndex = 54
        Me.Label5.Text = "تعداد رقم بستانکاری:"
        '
        'txtMinHogh
        '
        Me.txtMinHogh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMinHogh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMinHogh.FlatComboStyle = Component_Library.MaskTextBox.styles.WindowsFrom
        Me.txtMinHogh.Location = New System.Drawing.Point(481, 130)
        Me.txtMinHogh.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMinHogh.MaxFixLength = 0
        Me.txtMinHogh.MaxFloatLength = 0
        Me.txtMinHogh.MaxLength = 15
        Me.txtMinHogh.MaxValue = Nothing
        Me.txtMinHogh.MinValue = Nothing
        Me.txtMinHogh.MoveWithEnter = False
        Me.txtMinHogh.Name = "txtMinHogh"
        Me.txtMinHogh.Size = New System.Drawing.Size(106, 22)
        Me.txtMinHogh.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(589, 137)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 14)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "حداقل حقوق روزانه:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(306, 162)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(131, 14)
        Me.Label13.TabIndex = 50
        Me.Label13.Text = "درصد بیمه سهم کارفرما:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(85, 190)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 14)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "سقف اضافه کار:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(306, 134)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(102, 14)
        Me.Label15.TabIndex = 45
        Me.Label15.Text = "درصد پرداخت بیمه:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(306, 218)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 14)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "ضریب اضافه کار:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(87, 247)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 14)
        Me.Label10.TabIndex = 43
        Me.Label10.Text = "ساعت کارکرد روزانه:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(85, 218)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(125, 14)
        Me.Label11.TabIndex = 41
        Me.Label11.Text = "سقف مرخصی سالیانه:"
        '
        'txtMaxBimeh
        '
        Me.txtMaxBimeh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMaxBimeh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMaxBimeh.FlatComboStyle = Component_Library.MaskTextBox.styles.WindowsFrom
        Me.txtMaxBimeh.Location = New System.Drawing.Point(481, 102)
        Me.txtMaxBimeh.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMaxBimeh.MaxFixLength = 0
        Me.txtMaxBimeh.MaxFloatLength = 0
        Me.txtMaxBimeh.MaxLength = 15
        Me.txtMaxBimeh.MaxValue = Nothing
        Me.txtMaxBimeh.MinValue = Nothing
        Me.txtMaxBimeh.MoveWithEnter = False
        Me.txtMaxBimeh.Name = "txtMaxBimeh"
        Me.txtMaxBimeh.Size = New System.Drawing.Size(106, 22)
        Me.txtMaxBimeh.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(589, 107)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 14)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "مبلغ حداکثر بیمه:"
        '
        'txtMinBimeh
        '
        Me.txtMinBimeh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMinBimeh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMinBimeh.FlatComboStyle = Component_Library.MaskTextBox.styles.WindowsFrom
        Me.txtMinBimeh.Location = New System.Drawing.Point(481, 74)
        Me.txtMinBimeh.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMinBimeh.MaxFixLength = 0
        Me.txtMinBimeh.MaxFloatLength = 0
        Me.txtMinBimeh.MaxLength = 15
        Me.txtMinBimeh.MaxValue = Nothing
        Me.txtMinBimeh.MinValue = Nothing
        Me.txtMinBimeh.MoveWithEnter = False
        Me.txtMinBimeh.Name = "txtMinBimeh"
        Me.txtMinBimeh.Size = New System.Drawing.Size(106, 22)
        Me.txtMinBimeh.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(589, 78)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 14)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "مبلغ حداقل بیمه:"
        '
        'chkMaliyat
        '
        Me.chkMaliyat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkMaliyat.AutoSize = True
        Me.chkMaliyat.Location = New System.Drawing.Point(542, 162)
        Me.chkMaliyat.Name = "chkMaliyat"
        Me.chkMaliyat.Size = New System.Drawing.Size(100, 18)
        Me.chkMaliyat.TabIndex = 5
        Me.chkMaliyat.Text = "مشمول مالیات"
        Me.chkMaliyat.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(306, 78)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(97, 14)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "درصد مالیات ثابت:"
        '
        'txtName
        '
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.FlatComboStyle = Component_Library.MaskTextBox.styles.WindowsFrom
        Me.txtName.Location = New System.Drawing.Point(26, 22)
        Me.txtName.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtName.MaxFixLength = 0
        Me.txtName.MaxFloatLength = 0
        Me.txtName.MaxLength = 30
        Me.txtName.MaxValue = Nothing
        Me.txtName.MinValue = Nothing
        Me.txtName.MoveWithEnter = False
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(278, 22)
        Me.txtName.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtMaxKar)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.txtMoafMaliat)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.txtMaxEdi)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.GroupBox2.Location = New System.Drawing.Point(8, 280)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(747, 56)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "عیدی و پاداش"
        '
        'txtMaxKar
        '
        Me.txtMaxKar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMaxKar.FlatComboStyle = Component_Library.MaskTextBox.styles.WindowsFrom
        Me.txtMaxKar.Location = New System.Drawing.Point(26, 22)
        Me.txtMaxKar.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtMaxKar.MaxFixLength = 0
        Me.txtMaxKar.MaxFloatLength = 0
        Me.txtMaxKar.MaxLength = 3
        Me.txtMaxKar.MaxValue = Nothing
        Me.txtMaxKar.MinValue = Nothing
        Me.txtMaxKar.MoveWithEnter = False
        Me.txtMaxKar.Name = "txtMaxKar"
        Me.txtMaxKar.Size = New System.Drawing.Size(47, 22)
        Me.txtMaxKar.TabIndex = 2
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(77, 26)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(75, 14)
        Me.Label30.TabIndex = 47
        Me.Label30.Text = "سقف کارکرد:"
        '
        'txtMoafMaliat
        '
        Me.txtMoafMaliat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMoafMaliat.FlatComboStyle = Component_Library.MaskTextBox.styles.WindowsFrom
        Me.txtMoafMaliat.Location = New System.Drawing.Point(217, 22)
        Me.txtMoafMaliat.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMoafMaliat.MaxFixLength = 0
        Me.txtMoafMaliat.MaxFloatLength = 0
        Me.txtMoafMaliat.MaxLength = 15
        Me.txtMoafMaliat.MaxValue = Nothing
        Me.txtMoafMaliat.MinValue = Nothing
        Me.txtMoafMaliat.MoveWithEnter = False
        Me.txtMoafMaliat.Name = "txtMoafMaliat"
        Me.txtMoafMaliat.Size = New System.Drawing.Size(87, 22)
        Me.txtMoafMaliat.TabIndex = 1
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(591, 26)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(97, 14)
        Me.Label29.TabIndex = 45
        Me.Label29.Text = "سقف مبلغ عیدی:"
        '
        'txtMaxEdi
        '
        Me.txtMaxEdi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMaxEdi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMaxEdi.FlatComboStyle = Component_Library.MaskTextBox.styles.WindowsFrom
        Me.txtMaxEdi.Location = New System.Drawing.Point(481, 22)
        Me.txtMaxEdi.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMaxEdi.MaxFixLength = 0
        Me.txtMaxEdi.MaxFloatLength = 0
        Me.txtMaxEdi.MaxLength = 15
        Me.txtMaxEdi.MaxValue = Nothing
        Me.txtMaxEdi.MinValue = Nothing
        Me.txtMaxEdi.MoveWithEnter = False
        Me.txtMaxEdi.Name = "txtMaxEdi"
        Me.txtMaxEdi.Size = New System.Drawing.Size(108, 22)
        Me.txtMaxEdi.TabIndex = 0
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(306, 26)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(107, 14)
        Me.Label24.TabIndex = 43
        Me.Label24.Text = "مبلغ معافیت مالیات:"
        '
        'txttatilkari
        '
        Me.txttatilkari.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttatilkari.FlatComboStyle = Component_Library.MaskTextBox.styles.WindowsFrom
        Me.txttatilkari.Location = New System.Drawing.Point(36, 74)
        Me.txttatilkari.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txttatilkari.MaxFixLength = 3
        Me.txttatilkari.MaxFloatLength = 2
        Me.txttatilkari.MaxLength = 5
        Me.txttatilkari.MaxValue = "99"
        Me.txttatilkari.MinValue = Nothing
        Me.txttatilkari.MoveWithEnter = False
        Me.txttatilkari.Name = "txttatilkari"
        Me.txttatilkari.Size = New System.Drawing.Size(47, 22)
        Me.txttatilkari.TabIndex = 73
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(15, 76)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(19, 14)
        Me.Label31.TabIndex = 75
        Me.Label31.Text = "%"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(89, 76)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(101, 14)
        Me.Label32.TabIndex = 74
        Me.Label32.Text = "ضریب تعطیل کاری:"
        '
        'dlgEmpEstekhdam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(764, 389)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupBox1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgEmpEstekhdam"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dlgEmpEstekhdam"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCode As Component_Library.MaskTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtName As Component_Library.MaskTextBox
    Friend WithEvents chkMaliyat As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtDarsadMaliyat As Component_Library.MaskTextBox
    Friend WithEvents txtKolKar As Component_Library.MaskTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtMaxEzaf As Component_Library.MaskTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtZribEzafkr As Component_Library.MaskTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtMaxMor As Component_Library.MaskTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtMaxBimeh As Component_Library.MaskTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtMinBimeh As Component_Library.MaskTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtMinHogh As Component_Library.MaskTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtKarfrma As Component_Library.MaskTextBox
    Friend WithEvents txtBikary As Component_Library.MaskTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtBimeh As Component_Library.MaskTextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtZribBes As Component_Library.MaskTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtZribNobtKari1 As Component_Library.MaskTextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtZribShabKari As Component_Library.MaskTextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents chkTarmim As System.Windows.Forms.CheckBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtZribNobtKari3 As Component_Library.MaskTextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtZribNobtKari2 As Component_Library.MaskTextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMaxKar As Component_Library.MaskTextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtMoafMaliat As Component_Library.MaskTextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtMaxEdi As Component_Library.MaskTextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txttatilkari As Component_Library.MaskTextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
End Class
