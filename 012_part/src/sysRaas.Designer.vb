<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sysRaas
    Inherits clsForm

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
        Me.components = New System.ComponentModel.Container
        Me.txtDate = New Component_Library.PopupComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblDate2 = New System.Windows.Forms.Label
        Me.lblDays2 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblSum2 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblSum1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblDate1 = New System.Windows.Forms.Label
        Me.lblDays1 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.grd = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.colRadif = New Component_Library.DataGridTextBoxColumnControl
        Me.colDate = New Component_Library.DataGridTextBoxColumnControl
        Me.colRoz = New Component_Library.DataGridTextBoxColumnControl
        Me.colMab1 = New Component_Library.DataGridTextBoxColumnControl
        Me.colMab2 = New Component_Library.DataGridTextBoxColumnControl
        Me.colSum1 = New Component_Library.DataGridTextBoxColumnControl
        Me.colSum2 = New Component_Library.DataGridTextBoxColumnControl
        Me.btnRowNew = New Component_Library.MaskButton
        Me.btnRowDel = New Component_Library.MaskButton
        Me.GroupBox1.SuspendLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtDate
        '
        Me.txtDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDate.FlatComboStyle = Component_Library.PopupComboBox.styles.Words
        Me.txtDate.Location = New System.Drawing.Point(301, 28)
        Me.txtDate.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDate.MaxLength = 32767
        Me.txtDate.MoveWithEnter = True
        Me.txtDate.Name = "txtDate"
        Me.txtDate.ReadOnly = False
        Me.txtDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDate.Size = New System.Drawing.Size(117, 23)
        Me.txtDate.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.lblDate2)
        Me.GroupBox1.Controls.Add(Me.lblDays2)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.lblSum2)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.lblSum1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.lblDate1)
        Me.GroupBox1.Controls.Add(Me.lblDays1)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.grd)
        Me.GroupBox1.Controls.Add(Me.txtDate)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Chocolate
        Me.GroupBox1.Location = New System.Drawing.Point(9, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(576, 430)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(475, 397)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(62, 14)
        Me.Label11.TabIndex = 131
        Me.Label11.Text = "بستانکاری:"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(475, 363)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(53, 14)
        Me.Label10.TabIndex = 130
        Me.Label10.Text = "بدهکاری:"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.FloralWhite
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(365, 397)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(36, 17)
        Me.Label2.TabIndex = 129
        Me.Label2.Text = "روز"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.BackColor = System.Drawing.Color.FloralWhite
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(318, 398)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(38, 17)
        Me.Label8.TabIndex = 128
        Me.Label8.Text = "تاریخ:"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.BackColor = System.Drawing.Color.FloralWhite
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(428, 398)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(36, 15)
        Me.Label9.TabIndex = 127
        Me.Label9.Text = "مدت:"
        '
        'lblDate2
        '
        Me.lblDate2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDate2.BackColor = System.Drawing.Color.FloralWhite
        Me.lblDate2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblDate2.ForeColor = System.Drawing.Color.Maroon
        Me.lblDate2.Location = New System.Drawing.Point(224, 398)
        Me.lblDate2.Name = "lblDate2"
        Me.lblDate2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblDate2.Size = New System.Drawing.Size(99, 16)
        Me.lblDate2.TabIndex = 126
        Me.lblDate2.Text = "  /  /"
        Me.lblDate2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblDays2
        '
        Me.lblDays2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDays2.BackColor = System.Drawing.Color.FloralWhite
        Me.lblDays2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblDays2.ForeColor = System.Drawing.Color.Maroon
        Me.lblDays2.Location = New System.Drawing.Point(400, 398)
        Me.lblDays2.Name = "lblDays2"
        Me.lblDays2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblDays2.Size = New System.Drawing.Size(28, 14)
        Me.lblDays2.TabIndex = 125
        Me.lblDays2.Text = "0"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label12.BackColor = System.Drawing.Color.FloralWhite
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(221, 392)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(250, 25)
        Me.Label12.TabIndex = 124
        '
        'lblSum2
        '
        Me.lblSum2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSum2.BackColor = System.Drawing.Color.FloralWhite
        Me.lblSum2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblSum2.ForeColor = System.Drawing.Color.Maroon
        Me.lblSum2.Location = New System.Drawing.Point(17, 398)
        Me.lblSum2.Name = "lblSum2"
        Me.lblSum2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSum2.Size = New System.Drawing.Size(134, 16)
        Me.lblSum2.TabIndex = 123
        Me.lblSum2.Text = "0"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.BackColor = System.Drawing.Color.FloralWhite
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(7, 393)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(153, 25)
        Me.Label7.TabIndex = 122
        '
        'lblSum1
        '
        Me.lblSum1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSum1.BackColor = System.Drawing.Color.FloralWhite
        Me.lblSum1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblSum1.ForeColor = System.Drawing.Color.Maroon
        Me.lblSum1.Location = New System.Drawing.Point(17, 363)
        Me.lblSum1.Name = "lblSum1"
        Me.lblSum1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSum1.Size = New System.Drawing.Size(134, 16)
        Me.lblSum1.TabIndex = 121
        Me.lblSum1.Text = "0"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.FloralWhite
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(7, 358)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(153, 25)
        Me.Label6.TabIndex = 120
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.Color.FloralWhite
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(365, 363)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(36, 17)
        Me.Label5.TabIndex = 119
        Me.Label5.Text = "روز"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.FloralWhite
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(318, 364)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(38, 17)
        Me.Label4.TabIndex = 118
        Me.Label4.Text = "تاریخ:"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.FloralWhite
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(428, 364)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(36, 15)
        Me.Label3.TabIndex = 117
        Me.Label3.Text = "مدت:"
        '
        'lblDate1
        '
        Me.lblDate1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDate1.BackColor = System.Drawing.Color.FloralWhite
        Me.lblDate1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblDate1.ForeColor = System.Drawing.Color.Maroon
        Me.lblDate1.Location = New System.Drawing.Point(224, 364)
        Me.lblDate1.Name = "lblDate1"
        Me.lblDate1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblDate1.Size = New System.Drawing.Size(99, 16)
        Me.lblDate1.TabIndex = 116
        Me.lblDate1.Text = "  /  /"
        Me.lblDate1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblDays1
        '
        Me.lblDays1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDays1.BackColor = System.Drawing.Color.FloralWhite
        Me.lblDays1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblDays1.ForeColor = System.Drawing.Color.Maroon
        Me.lblDays1.Location = New System.Drawing.Point(400, 364)
        Me.lblDays1.Name = "lblDays1"
        Me.lblDays1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblDays1.Size = New System.Drawing.Size(28, 14)
        Me.lblDays1.TabIndex = 115
        Me.lblDays1.Text = "0"
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label24.BackColor = System.Drawing.Color.FloralWhite
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Maroon
        Me.Label24.Location = New System.Drawing.Point(221, 358)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(250, 25)
        Me.Label24.TabIndex = 114
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(423, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "تاریخ محاسبه راس گیری : "
        '
        'grd
        '
        Me.grd.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grd.BackColor = System.Drawing.Color.OldLace
        Me.grd.BackgroundColor = System.Drawing.Color.LightGray
        Me.grd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grd.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.grd.CaptionForeColor = System.Drawing.Color.OldLace
        Me.grd.ColumnResize = 6
        Me.grd.DataMember = ""
        Me.grd.FlatMode = True
        Me.grd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grd.GridLineColor = System.Drawing.Color.Tan
        Me.grd.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.grd.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grd.HeaderFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.grd.HeaderForeColor = System.Drawing.Color.White
        Me.grd.LinkColor = System.Drawing.Color.Teal
        Me.grd.Location = New System.Drawing.Point(7, 67)
        Me.grd.MoveWithEnter = False
        Me.grd.Name = "grd"
        Me.grd.ParentRowsBackColor = System.Drawing.Color.Gainsboro
        Me.grd.ParentRowsForeColor = System.Drawing.Color.MidnightBlue
        Me.grd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grd.RowHeaderWidth = 16
        Me.grd.SchemeColor = Component_Library.DataGridControl.Scheme.OliveGoldinsta
        Me.grd.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grd.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grd.SetColumnSize = 0
        Me.grd.Size = New System.Drawing.Size(560, 280)
        Me.grd.TabIndex = 11
        Me.grd.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        Me.grd.Tip = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.LemonChiffon
        Me.DataGridTableStyleControl1.DataGrid = Me.grd
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colRadif, Me.colDate, Me.colRoz, Me.colMab1, Me.colMab2, Me.colSum1, Me.colSum2})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Khaki
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.Sienna
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.PapayaWhip
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Khakhi
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.Orange
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colRadif
        '
        Me.colRadif.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Int
        Me.colRadif.DefaultValue = ""
        Me.colRadif.Format = ""
        Me.colRadif.FormatInfo = Nothing
        Me.colRadif.HeaderText = "ردیف"
        Me.colRadif.MappingName = "Radif"
        Me.colRadif.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Int
        Me.colRadif.MaxFixLength = 0
        Me.colRadif.MaxFloatLength = 0
        Me.colRadif.MaxLength = 15
        Me.colRadif.NullText = ""
        Me.colRadif.ReadOnly = True
        Me.colRadif.txt = ""
        Me.colRadif.Width = 70
        '
        'colDate
        '
        Me.colDate.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Date
        Me.colDate.DefaultValue = ""
        Me.colDate.Format = ""
        Me.colDate.FormatInfo = Nothing
        Me.colDate.HeaderText = "تاریخ"
        Me.colDate.MappingName = "Date"
        Me.colDate.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Date
        Me.colDate.MaxFixLength = 0
        Me.colDate.MaxFloatLength = 0
        Me.colDate.MaxLength = 32767
        Me.colDate.NullText = ""
        Me.colDate.txt = "____/__/__"
        Me.colDate.Width = 120
        '
        'colRoz
        '
        Me.colRoz.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Int
        Me.colRoz.DefaultValue = ""
        Me.colRoz.Format = ""
        Me.colRoz.FormatInfo = Nothing
        Me.colRoz.HeaderText = "مدت"
        Me.colRoz.MappingName = "Roz"
        Me.colRoz.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Int
        Me.colRoz.MaxFixLength = 0
        Me.colRoz.MaxFloatLength = 0
        Me.colRoz.MaxLength = 3
        Me.colRoz.NullText = ""
        Me.colRoz.ReadOnly = True
        Me.colRoz.txt = ""
        Me.colRoz.Width = 65
        '
        'colMab1
        '
        Me.colMab1.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Int
        Me.colMab1.DefaultValue = ""
        Me.colMab1.Format = "###,###.###"
        Me.colMab1.FormatInfo = Nothing
        Me.colMab1.HeaderText = "مبلغ بدهکاری"
        Me.colMab1.MappingName = "Mab1"
        Me.colMab1.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Currency
        Me.colMab1.MaxFixLength = 0
        Me.colMab1.MaxFloatLength = 0
        Me.colMab1.MaxLength = 15
        Me.colMab1.NullText = ""
        Me.colMab1.txt = ""
        Me.colMab1.Width = 110
        '
        'colMab2
        '
        Me.colMab2.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Int
        Me.colMab2.DefaultValue = ""
        Me.colMab2.Format = "###,###.###"
        Me.colMab2.FormatInfo = Nothing
        Me.colMab2.HeaderText = "مبلغ بستانکاری"
        Me.colMab2.MappingName = "Mab2"
        Me.colMab2.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Currency
        Me.colMab2.MaxFixLength = 0
        Me.colMab2.MaxFloatLength = 0
        Me.colMab2.MaxLength = 15
        Me.colMab2.NullText = ""
        Me.colMab2.txt = ""
        Me.colMab2.Width = 110
        '
        'colSum1
        '
        Me.colSum1.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Int
        Me.colSum1.DefaultValue = ""
        Me.colSum1.Format = "###,###.###"
        Me.colSum1.FormatInfo = Nothing
        Me.colSum1.HeaderText = "جمع بدهکاری"
        Me.colSum1.MappingName = "Sum1"
        Me.colSum1.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Int
        Me.colSum1.MaxFixLength = 0
        Me.colSum1.MaxFloatLength = 0
        Me.colSum1.MaxLength = 32767
        Me.colSum1.NullText = ""
        Me.colSum1.ReadOnly = True
        Me.colSum1.txt = ""
        Me.colSum1.Width = 120
        '
        'colSum2
        '
        Me.colSum2.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Int
        Me.colSum2.DefaultValue = ""
        Me.colSum2.Format = "###,###.###"
        Me.colSum2.FormatInfo = Nothing
        Me.colSum2.HeaderText = "جمع بستانکاری"
        Me.colSum2.MappingName = "Sum2"
        Me.colSum2.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Int
        Me.colSum2.MaxFixLength = 0
        Me.colSum2.MaxFloatLength = 0
        Me.colSum2.MaxLength = 32767
        Me.colSum2.NullText = ""
        Me.colSum2.ReadOnly = True
        Me.colSum2.txt = ""
        Me.colSum2.Width = 120
        '
        'btnRowNew
        '
        Me.btnRowNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRowNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnRowNew.ForeColor = System.Drawing.Color.Navy
        Me.btnRowNew.Location = New System.Drawing.Point(470, 447)
        Me.btnRowNew.MaskType = Component_Library.MaskButton.Type.Text
        Me.btnRowNew.Name = "btnRowNew"
        Me.btnRowNew.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnRowNew.SchemeColor = Component_Library.MaskButton.Scheme.Puprle
        Me.btnRowNew.Size = New System.Drawing.Size(115, 24)
        Me.btnRowNew.TabIndex = 9
        Me.btnRowNew.Text = "ردیف جدید"
        Me.btnRowNew.UseVisualStyleBackColor = False
        '
        'btnRowDel
        '
        Me.btnRowDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRowDel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnRowDel.ForeColor = System.Drawing.Color.Navy
        Me.btnRowDel.Location = New System.Drawing.Point(353, 447)
        Me.btnRowDel.MaskType = Component_Library.MaskButton.Type.Text
        Me.btnRowDel.Name = "btnRowDel"
        Me.btnRowDel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnRowDel.SchemeColor = Component_Library.MaskButton.Scheme.Puprle
        Me.btnRowDel.Size = New System.Drawing.Size(111, 24)
        Me.btnRowDel.TabIndex = 10
        Me.btnRowDel.Text = "حذف ردیف"
        Me.btnRowDel.UseVisualStyleBackColor = False
        '
        'sysRaas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(595, 482)
        Me.Controls.Add(Me.btnRowDel)
        Me.Controls.Add(Me.btnRowNew)
        Me.Controls.Add(Me.GroupBox1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.KeyPreview = True
        Me.Name = "sysRaas"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.Text = "رأس گیری"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtDate As Component_Library.PopupComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents grd As Component_Library.DataGridControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colDate As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colMab1 As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents btnRowNew As Component_Library.MaskButton
    Friend WithEvents btnRowDel As Component_Library.MaskButton
    Friend WithEvents lblDays1 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblDate1 As System.Windows.Forms.Label
    Friend WithEvents lblSum1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents colRadif As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colRoz As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colSum1 As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colMab2 As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colSum2 As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents lblSum2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblDate2 As System.Windows.Forms.Label
    Friend WithEvents lblDays2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
