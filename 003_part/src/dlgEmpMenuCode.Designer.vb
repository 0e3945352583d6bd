Partial Public Class dlgEmpMenuCode
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents grdCode As Component_Library.DataGridControl
    Friend WithEvents colCode As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents btnSearch As Component_Library.MaskButton
    Friend WithEvents txtValue As Component_Library.MaskTextBox
    Friend WithEvents chkInText As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents colName1 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents grdTableStyle1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents grdTableStyle2 As Component_Library.DataGridTableStyleControl
    Friend WithEvents grpBox As System.Windows.Forms.GroupBox
    Friend WithEvents rdbCode As System.Windows.Forms.RadioButton
    Friend WithEvents rdbTitle As System.Windows.Forms.RadioButton
    Friend WithEvents colKala As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colName2 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colNo As Component_Library.DataGridRowSelectedColumnControl
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.grdCode = New Component_Library.DataGridControl
        Me.grdTableStyle1 = New Component_Library.DataGridTableStyleControl
        Me.colCode = New Component_Library.DataGridRowSelectedColumnControl
        Me.colName = New Component_Library.DataGridRowSelectedColumnControl
        Me.grdTableStyle2 = New Component_Library.DataGridTableStyleControl
        Me.colName1 = New Component_Library.DataGridRowSelectedColumnControl
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.grpBox = New System.Windows.Forms.GroupBox
        Me.txtValue = New Component_Library.MaskTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.chkInText = New System.Windows.Forms.CheckBox
        Me.btnSearch = New Component_Library.MaskButton
        Me.rdbTitle = New System.Windows.Forms.RadioButton
        Me.rdbCode = New System.Windows.Forms.RadioButton
        Me.colKala = New Component_Library.DataGridRowSelectedColumnControl
        Me.colName2 = New Component_Library.DataGridRowSelectedColumnControl
        Me.colNo = New Component_Library.DataGridRowSelectedColumnControl
        CType(Me.grdCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'grdCode
        '
        Me.grdCode.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdCode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdCode.BackColor = System.Drawing.Color.OldLace
        Me.grdCode.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdCode.CaptionBackColor = System.Drawing.Color.FromArgb(CType(210, Byte), CType(197, Byte), CType(26, Byte))
        Me.grdCode.CaptionForeColor = System.Drawing.Color.White
        Me.grdCode.ColumnResize = -1
        Me.grdCode.DataMember = ""
        Me.grdCode.FlatMode = True
        Me.grdCode.ForeColor = System.Drawing.Color.FromArgb(CType(156, Byte), CType(86, Byte), CType(84, Byte))
        Me.grdCode.GridLineColor = System.Drawing.Color.Tan
        Me.grdCode.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.grdCode.HeaderBackColor = System.Drawing.Color.FromArgb(CType(180, Byte), CType(168, Byte), CType(22, Byte))
        Me.grdCode.HeaderFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.grdCode.HeaderForeColor = System.Drawing.Color.White
        Me.grdCode.LinkColor = System.Drawing.Color.Teal
        Me.grdCode.Location = New System.Drawing.Point(0, 0)
        Me.grdCode.MoveWithEnter = False
        Me.grdCode.Name = "grdCode"
        Me.grdCode.ParentRowsBackColor = System.Drawing.Color.Gainsboro
        Me.grdCode.ParentRowsForeColor = System.Drawing.Color.MidnightBlue
        Me.grdCode.ReadOnly = True
        Me.grdCode.RowHeadersVisible = False
        Me.grdCode.RowHeaderWidth = 16
        Me.grdCode.SchemeColor = Component_Library.DataGridControl.Scheme.Earth
        Me.grdCode.SelectionBackColor = System.Drawing.Color.FromArgb(CType(173, Byte), CType(173, Byte), CType(20, Byte))
        Me.grdCode.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdCode.SetColumnSize = 0
        Me.grdCode.Size = New System.Drawing.Size(395, 310)
        Me.grdCode.TabIndex = 0
        Me.grdCode.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.grdTableStyle1, Me.grdTableStyle2})
        Me.grdCode.Tip = False
        '
        'grdTableStyle1
        '
        Me.grdTableStyle1.AllowSorting = False
        Me.grdTableStyle1.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(249, Byte), CType(249, Byte), CType(234, Byte))
        Me.grdTableStyle1.BackColor = System.Drawing.Color.FromArgb(CType(248, Byte), CType(248, Byte), CType(199, Byte))
        Me.grdTableStyle1.DataGrid = Me.grdCode
        Me.grdTableStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(104, Byte), CType(104, Byte), CType(13, Byte))
        Me.grdTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colCode, Me.colName})
        Me.grdTableStyle1.GridLineColor = System.Drawing.Color.Tan
        Me.grdTableStyle1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(148, Byte), CType(138, Byte), CType(18, Byte))
        Me.grdTableStyle1.HeaderForeColor = System.Drawing.Color.White
        Me.grdTableStyle1.LinkColor = System.Drawing.Color.Navy
        Me.grdTableStyle1.RowHeaderWidth = 16
        Me.grdTableStyle1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Earth
        Me.grdTableStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(173, Byte), CType(173, Byte), CType(20, Byte))
        Me.grdTableStyle1.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colCode
        '
        Me.colCode.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.colCode.Format = ""
        Me.colCode.FormatInfo = Nothing
        Me.colCode.HeaderText = "کد"
        Me.colCode.MappingName = "Code"
        Me.colCode.Width = 101
        '
        'colName
        '
        Me.colName.Format = ""
        Me.colName.FormatInfo = Nothing
        Me.colName.HeaderText = "عنوان"
        Me.colName.MappingName = "Title"
        Me.colName.Width = 241
        '
        'grdTableStyle2
        '
        Me.grdTableStyle2.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(249, Byte), CType(249, Byte), CType(234, Byte))
        Me.grdTableStyle2.BackColor = System.Drawing.Color.FromArgb(CType(248, Byte), CType(248, Byte), CType(199, Byte))
        Me.grdTableStyle2.DataGrid = Me.grdCode
        Me.grdTableStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(104, Byte), CType(104, Byte), CType(13, Byte))
        Me.grdTableStyle2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colName1})
        Me.grdTableStyle2.GridLineColor = System.Drawing.Color.Tan
        Me.grdTableStyle2.HeaderBackColor = System.Drawing.Color.FromArgb(CType(148, Byte), CType(138, Byte), CType(18, Byte))
        Me.grdTableStyle2.HeaderForeColor = System.Drawing.Color.White
        Me.grdTableStyle2.LinkColor = System.Drawing.Color.Navy
        Me.grdTableStyle2.RowHeaderWidth = 16
        Me.grdTableStyle2.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Earth
        Me.grdTableStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(173, Byte), CType(173, Byte), CType(20, Byte))
        Me.grdTableStyle2.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colName1
        '
        Me.colName1.Format = ""
        Me.colName1.FormatInfo = Nothing
        Me.colName1.HeaderText = "عنوان"
        Me.colName1.MappingName = "Title"
        Me.colName1.NullText = ""
        Me.colName1.Width = 285
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 400)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(396, 15)
        Me.StatusBar1.TabIndex = 1
        '
        'grpBox
        '
        Me.grpBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpBox.Controls.Add(Me.txtValue)
        Me.grpBox.Controls.Add(Me.Label2)
        Me.grpBox.Controls.Add(Me.chkInText)
        Me.grpBox.Controls.Add(Me.btnSearch)
        Me.grpBox.Controls.Add(Me.rdbTitle)
        Me.grpBox.Controls.Add(Me.rdbCode)
        Me.grpBox.ForeColor = System.Drawing.Color.Olive
        Me.grpBox.Location = New System.Drawing.Point(4, 311)
        Me.grpBox.Name = "grpBox"
        Me.grpBox.Size = New System.Drawing.Size(387, 81)
        Me.grpBox.TabIndex = 1
        Me.grpBox.TabStop = False
        Me.grpBox.Text = "گزینه های جستجو (F2)"
        '
        'txtValue
        '
        Me.txtValue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtValue.FlatComboStyle = Component_Library.MaskTextBox.styles.WindowsXP
        Me.txtValue.Location = New System.Drawing.Point(8, 22)
        Me.txtValue.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtValue.MaxFixLength = 0
        Me.txtValue.MaxFloatLength = 0
        Me.txtValue.MaxLength = 0
        Me.txtValue.MaxValue = Nothing
        Me.txtValue.MinValue = Nothing
        Me.txtValue.MoveWithEnter = False
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(244, 22)
        Me.txtValue.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(259, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 14)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "عنوان : "
        '
        'chkInText
        '
        Me.chkInText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkInText.AutoSize = True
        Me.chkInText.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkInText.ForeColor = System.Drawing.Color.Black
        Me.chkInText.Location = New System.Drawing.Point(166, 54)
        Me.chkInText.Name = "chkInText"
        Me.chkInText.Size = New System.Drawing.Size(137, 19)
        Me.chkInText.TabIndex = 3
        Me.chkInText.Text = "جستجو در داخل متن"
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnSearch.BackColor = System.Drawing.Color.MistyRose
        Me.btnSearch.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.Color.Navy
        Me.btnSearch.Location = New System.Drawing.Point(8, 50)
        Me.btnSearch.MaskType = Component_Library.MaskButton.Type.Irregular
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnSearch.SchemeColor = Component_Library.MaskButton.Scheme.Olive
        Me.btnSearch.Size = New System.Drawing.Size(108, 27)
        Me.btnSearch.TabIndex = 4
        Me.btnSearch.Text = "جستجو (F3)"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'rdbTitle
        '
        Me.rdbTitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbTitle.AutoCheck = False
        Me.rdbTitle.AutoSize = True
        Me.rdbTitle.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbTitle.ForeColor = System.Drawing.Color.Black
        Me.rdbTitle.Location = New System.Drawing.Point(322, 26)
        Me.rdbTitle.Name = "rdbTitle"
        Me.rdbTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdbTitle.Size = New System.Drawing.Size(58, 19)
        Me.rdbTitle.TabIndex = 1
        Me.rdbTitle.TabStop = True
        Me.rdbTitle.Text = "عنوان"
        '
        'rdbCode
        '
        Me.rdbCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbCode.AutoCheck = False
        Me.rdbCode.AutoSize = True
        Me.rdbCode.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbCode.ForeColor = System.Drawing.Color.Black
        Me.rdbCode.Location = New System.Drawing.Point(336, 48)
        Me.rdbCode.Name = "rdbCode"
        Me.rdbCode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdbCode.Size = New System.Drawing.Size(44, 19)
        Me.rdbCode.TabIndex = 2
        Me.rdbCode.TabStop = True
        Me.rdbCode.Text = "کد"
        '
        'colKala
        '
        Me.colKala.Format = ""
        Me.colKala.FormatInfo = Nothing
        Me.colKala.HeaderText = "کد کالا"
        Me.colKala.MappingName = "Code"
        Me.colKala.Width = 75
        '
        'colName2
        '
        Me.colName2.Format = ""
        Me.colName2.FormatInfo = Nothing
        Me.colName2.HeaderText = "نام کالا"
        Me.colName2.MappingName = "Title"
        Me.colName2.Width = 75
        '
        'colNo
        '
        Me.colNo.Format = ""
        Me.colNo.FormatInfo = Nothing
        Me.colNo.HeaderText = "شماره فنی کالا"
        Me.colNo.MappingName = "No"
        Me.colNo.Width = 75
        '
        'dlgEmpMenuCode
        '
        Me.Controls.Add(Me.grpBox)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.grdCode)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", Global.حقوق_و_دستمزد.My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = Global.حقوق_و_دستمزد.My.MySettings.Default.xFont
        Me.Name = "dlgEmpMenuCode"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(396, 415)
        CType(Me.grdCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBox.ResumeLayout(False)
        Me.grpBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
