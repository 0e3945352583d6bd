Imports Component_Library
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class cbnGhestShow
    Inherits clsForm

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
        Me.rdbAll = New System.Windows.Forms.RadioButton
        Me.rdbNotV = New System.Windows.Forms.RadioButton
        Me.rdbV = New System.Windows.Forms.RadioButton
        Me.colDate = New Component_Library.DataGridRowSelectedColumnControl
        Me.colNo = New Component_Library.DataGridRowSelectedColumnControl
        Me.colNameM = New Component_Library.DataGridRowSelectedColumnControl
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtMoshtari = New Component_Library.PopupComboBox
        Me.txtMoshtariTitle = New System.Windows.Forms.Label
        Me.colShrh = New Component_Library.DataGridRowSelectedColumnControl
        Me.lblDP = New System.Windows.Forms.Label
        Me.colMab = New Component_Library.DataGridRowSelectedColumnControl
        Me.colDateV = New Component_Library.DataGridRowSelectedColumnControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.grd = New Component_Library.DataGridControl
        Me.colCodeM = New Component_Library.DataGridRowSelectedColumnControl
        Me.Label24 = New System.Windows.Forms.Label
        Me.grpSearch = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblCount = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblTitle = New Component_Library.CustomLabel
        Me.StatusBar = New System.Windows.Forms.StatusBar
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblSum = New System.Windows.Forms.Label
        Me.btnDateV = New Component_Library.MaskButton
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSearch.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'rdbAll
        '
        Me.rdbAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbAll.AutoSize = True
        Me.rdbAll.Checked = True
        Me.rdbAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbAll.Location = New System.Drawing.Point(50, 3)
        Me.rdbAll.Name = "rdbAll"
        Me.rdbAll.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdbAll.Size = New System.Drawing.Size(119, 17)
        Me.rdbAll.TabIndex = 0
        Me.rdbAll.TabStop = True
        Me.rdbAll.Text = "پرداخت شده / نشده"
        Me.rdbAll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rdbAll.UseVisualStyleBackColor = True
        '
        'rdbNotV
        '
        Me.rdbNotV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbNotV.AutoSize = True
        Me.rdbNotV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbNotV.Location = New System.Drawing.Point(82, 45)
        Me.rdbNotV.Name = "rdbNotV"
        Me.rdbNotV.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdbNotV.Size = New System.Drawing.Size(87, 17)
        Me.rdbNotV.TabIndex = 2
        Me.rdbNotV.Text = "پرداخت نشده"
        Me.rdbNotV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rdbNotV.UseVisualStyleBackColor = True
        '
        'rdbV
        '
        Me.rdbV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbV.AutoSize = True
        Me.rdbV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbV.Location = New System.Drawing.Point(86, 23)
        Me.rdbV.Name = "rdbV"
        Me.rdbV.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdbV.Size = New System.Drawing.Size(83, 17)
        Me.rdbV.TabIndex = 1
        Me.rdbV.Text = "پرداخت شده"
        Me.rdbV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rdbV.UseVisualStyleBackColor = True
        '
        'colDate
        '
        Me.colDate.Format = ""
        Me.colDate.FormatInfo = Nothing
        Me.colDate.HeaderText = "تاریخ قسط"
        Me.colDate.MappingName = "GH_Date"
        Me.colDate.NullText = "____/__/__"
        Me.colDate.Width = 75
        '
        'colNo
        '
        Me.colNo.Format = ""
        Me.colNo.FormatInfo = Nothing
        Me.colNo.HeaderText = "شماره قسط"
        Me.colNo.MappingName = "GH_No"
        Me.colNo.NullText = ""
        Me.colNo.ReadOnly = True
        Me.colNo.Width = 70
        '
        'colNameM
        '
        Me.colNameM.Format = ""
        Me.colNameM.FormatInfo = Nothing
        Me.colNameM.HeaderText = "نام شخص"
        Me.colNameM.MappingName = "M_Name"
        Me.colNameM.NullText = ""
        Me.colNameM.ReadOnly = True
        Me.colNameM.Width = 110
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(107, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 94
        Me.Label1.Text = "تا تاریخ:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDateTo
        '
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtDateTo.Location = New System.Drawing.Point(5, 48)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 32767
        Me.txtDateTo.MoveWithEnter = True
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(100, 23)
        Me.txtDateTo.TabIndex = 3
        '
        'txtDateFrom
        '
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtDateFrom.Location = New System.Drawing.Point(5, 19)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 32767
        Me.txtDateFrom.MoveWithEnter = True
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(100, 23)
        Me.txtDateFrom.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(107, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 13)
        Me.Label6.TabIndex = 92
        Me.Label6.Text = "از تاریخ:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMoshtari
        '
        Me.txtMoshtari.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMoshtari.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtMoshtari.Location = New System.Drawing.Point(565, 45)
        Me.txtMoshtari.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMoshtari.MaxLength = 6
        Me.txtMoshtari.MoveWithEnter = False
        Me.txtMoshtari.Name = "txtMoshtari"
        Me.txtMoshtari.ReadOnly = False
        Me.txtMoshtari.Size = New System.Drawing.Size(73, 23)
        Me.txtMoshtari.TabIndex = 0
        '
        'txtMoshtariTitle
        '
        Me.txtMoshtariTitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMoshtariTitle.BackColor = System.Drawing.Color.FloralWhite
        Me.txtMoshtariTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMoshtariTitle.Enabled = False
        Me.txtMoshtariTitle.Location = New System.Drawing.Point(379, 46)
        Me.txtMoshtariTitle.Name = "txtMoshtariTitle"
        Me.txtMoshtariTitle.Size = New System.Drawing.Size(184, 21)
        Me.txtMoshtariTitle.TabIndex = 69
        '
        'colShrh
        '
        Me.colShrh.Format = ""
        Me.colShrh.FormatInfo = Nothing
        Me.colShrh.HeaderText = "شرح"
        Me.colShrh.MappingName = "GH_Shrh"
        Me.colShrh.NullText = ""
        Me.colShrh.Width = 222
        '
        'lblDP
        '
        Me.lblDP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDP.AutoSize = True
        Me.lblDP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDP.Location = New System.Drawing.Point(640, 50)
        Me.lblDP.Name = "lblDP"
        Me.lblDP.Size = New System.Drawing.Size(56, 13)
        Me.lblDP.TabIndex = 68
        Me.lblDP.Text = "کد شخص:"
        Me.lblDP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'colMab
        '
        Me.colMab.Format = ""
        Me.colMab.FormatInfo = Nothing
        Me.colMab.HeaderText = "مبلغ قسط"
        Me.colMab.MappingName = "GH_Mab"
        Me.colMab.NullText = "0"
        Me.colMab.Width = 75
        '
        'colDateV
        '
        Me.colDateV.Format = ""
        Me.colDateV.FormatInfo = Nothing
        Me.colDateV.HeaderText = "تاریخ پرداخت"
        Me.colDateV.MappingName = "GH_DateV"
        Me.colDateV.NullText = "____/__/__"
        Me.colDateV.Width = 75
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AllowSorting = False
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.OldLace
        Me.DataGridTableStyleControl1.DataGrid = Me.grd
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colCodeM, Me.colNameM, Me.colNo, Me.colDate, Me.colMab, Me.colDateV, Me.colShrh})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl1.PreferredRowHeight = 20
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Olive
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.RosyBrown
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'grd
        '
        Me.grd.AlternatingBackColor = System.Drawing.Color.Lavender
        Me.grd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.grd.BackgroundColor = System.Drawing.Color.LightGray
        Me.grd.CaptionBackColor = System.Drawing.Color.OldLace
        Me.grd.CaptionForeColor = System.Drawing.Color.SaddleBrown
        Me.grd.CaptionText = "ردیف های دفترچه (F2)"
        Me.grd.ColumnResize = -1
        Me.grd.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.grd.DataMember = ""
        Me.grd.FlatMode = True
        Me.grd.ForeColor = System.Drawing.Color.MidnightBlue
        Me.grd.GridLineColor = System.Drawing.Color.Gainsboro
        Me.grd.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.grd.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.grd.LinkColor = System.Drawing.Color.Navy
        Me.grd.Location = New System.Drawing.Point(10, 128)
        Me.grd.MoveWithEnter = False
        Me.grd.Name = "grd"
        Me.grd.ReadOnly = True
        Me.grd.RowHeaderWidth = 16
        Me.grd.SchemeColor = Component_Library.DataGridControl.Scheme.BlueSilver
        Me.grd.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.grd.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        Me.grd.SetColumnSize = 0
        Me.grd.Size = New System.Drawing.Size(734, 229)
        Me.grd.TabIndex = 1
        Me.grd.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        Me.grd.Tip = False
        '
        'colCodeM
        '
        Me.colCodeM.Format = ""
        Me.colCodeM.FormatInfo = Nothing
        Me.colCodeM.HeaderText = "کد شخص"
        Me.colCodeM.MappingName = "M_Code"
        Me.colCodeM.NullText = ""
        Me.colCodeM.Width = 70
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label24.BackColor = System.Drawing.Color.FloralWhite
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Maroon
        Me.Label24.Location = New System.Drawing.Point(10, 361)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(139, 25)
        Me.Label24.TabIndex = 36
        '
        'grpSearch
        '
        Me.grpSearch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSearch.Controls.Add(Me.Panel1)
        Me.grpSearch.Controls.Add(Me.Label1)
        Me.grpSearch.Controls.Add(Me.txtDateTo)
        Me.grpSearch.Controls.Add(Me.txtDateFrom)
        Me.grpSearch.Controls.Add(Me.Label6)
        Me.grpSearch.Controls.Add(Me.txtMoshtari)
        Me.grpSearch.Controls.Add(Me.txtMoshtariTitle)
        Me.grpSearch.Controls.Add(Me.lblDP)
        Me.grpSearch.ForeColor = System.Drawing.Color.DarkRed
        Me.grpSearch.Location = New System.Drawing.Point(10, 40)
        Me.grpSearch.Name = "grpSearch"
        Me.grpSearch.Size = New System.Drawing.Size(733, 79)
        Me.grpSearch.TabIndex = 0
        Me.grpSearch.TabStop = False
        Me.grpSearch.Text = "جستجو بر روی اقساط"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rdbAll)
        Me.Panel1.Controls.Add(Me.rdbNotV)
        Me.Panel1.Controls.Add(Me.rdbV)
        Me.Panel1.Location = New System.Drawing.Point(174, 13)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(173, 66)
        Me.Panel1.TabIndex = 1
        '
        'lblCount
        '
        Me.lblCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCount.BackColor = System.Drawing.Color.FloralWhite
        Me.lblCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblCount.ForeColor = System.Drawing.Color.Maroon
        Me.lblCount.Location = New System.Drawing.Point(263, 366)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCount.Size = New System.Drawing.Size(76, 14)
        Me.lblCount.TabIndex = 38
        Me.lblCount.Text = "0"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.FloralWhite
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(250, 361)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 25)
        Me.Label3.TabIndex = 36
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle
        '
        Me.lblTitle.Color1 = System.Drawing.Color.Transparent
        Me.lblTitle.Color2 = System.Drawing.Color.Peru
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "tSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.Carved01
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.PapayaWhip
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.Vertical
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.DimGray
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 103
        Me.lblTitle.Text = "نمایش اقساط"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'StatusBar
        '
        Me.StatusBar.Location = New System.Drawing.Point(0, 426)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.ShowPanels = True
        Me.StatusBar.Size = New System.Drawing.Size(752, 24)
        Me.StatusBar.TabIndex = 92
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(152, 366)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "جمع اقساط:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(346, 366)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 106
        Me.Label4.Text = "تعداد اقساط:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSum
        '
        Me.lblSum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSum.BackColor = System.Drawing.Color.FloralWhite
        Me.lblSum.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblSum.ForeColor = System.Drawing.Color.Maroon
        Me.lblSum.Location = New System.Drawing.Point(12, 366)
        Me.lblSum.Name = "lblSum"
        Me.lblSum.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSum.Size = New System.Drawing.Size(134, 14)
        Me.lblSum.TabIndex = 107
        Me.lblSum.Text = "0"
        '
        'btnDateV
        '
        Me.btnDateV.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDateV.BackColor = System.Drawing.Color.MistyRose
        Me.btnDateV.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnDateV.Location = New System.Drawing.Point(558, 392)
        Me.btnDateV.MaskType = Component_Library.MaskButton.Type.Date
        Me.btnDateV.Name = "btnDateV"
        Me.btnDateV.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDateV.SchemeColor = Component_Library.MaskButton.Scheme.Olive
        Me.btnDateV.Size = New System.Drawing.Size(185, 25)
        Me.btnDateV.TabIndex = 2
        Me.btnDateV.Text = "تعیین تاریخ پرداخت قسط"
        Me.btnDateV.UseVisualStyleBackColor = False
        '
        'cbnGhestShow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(752, 450)
        Me.Controls.Add(Me.btnDateV)
        Me.Controls.Add(Me.lblSum)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.grpSearch)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.grd)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.Label3)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "cbnGhestShow"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "نمایش اقساط"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSearch.ResumeLayout(False)
        Me.grpSearch.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rdbAll As System.Windows.Forms.RadioButton
    Friend WithEvents rdbNotV As System.Windows.Forms.RadioButton
    Friend WithEvents rdbV As System.Windows.Forms.RadioButton
    Friend WithEvents colDate As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colNo As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colNameM As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtMoshtari As Component_Library.PopupComboBox
    Friend WithEvents txtMoshtariTitle As System.Windows.Forms.Label
    Friend WithEvents colShrh As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents lblDP As System.Windows.Forms.Label
    Friend WithEvents colMab As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colDateV As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents grd As Component_Library.DataGridControl
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents grpSearch As System.Windows.Forms.GroupBox
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents StatusBar As System.Windows.Forms.StatusBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblSum As System.Windows.Forms.Label
    Friend WithEvents colCodeM As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnDateV As Component_Library.MaskButton
End Class
