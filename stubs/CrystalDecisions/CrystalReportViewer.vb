' Stand-in for the Crystal Reports Windows Forms viewer (CrystalDecisions.Windows.Forms.CrystalReportViewer):
' not a renderer. It shows what the report was handed: the report's name, its parameter values in a grid, and
' each of its data tables (and its subreports' tables) in a grid of its own. Print sends the same as text to
' the print dialog's printer; Export writes it as text to a file.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private mReportSource As Object
        Private mZoom As Integer = 100
        Private ReadOnly ToolBar As New ToolStrip
        Private ReadOnly btnPrint As New ToolStripButton("چاپ")
        Private ReadOnly btnExport As New ToolStripButton("ذخیره در فایل")
        Private ReadOnly btnRefresh As New ToolStripButton("بازخوانی")
        Private ReadOnly lblReportName As New Label
        Private ReadOnly grdParameters As New DataGridView
        Private ReadOnly tabTables As New TabControl
        Private mDisplayGroupTree As Boolean = True

        Public Sub New()
            ToolBar.Items.AddRange(New ToolStripItem() {btnPrint, btnExport, btnRefresh})
            AddHandler btnPrint.Click, Sub() PrintReport()
            AddHandler btnExport.Click, Sub() ExportReport()
            AddHandler btnRefresh.Click, Sub() RefreshReport()

            lblReportName.Dock = DockStyle.Top
            lblReportName.Height = 24
            lblReportName.TextAlign = ContentAlignment.MiddleCenter
            lblReportName.Font = New Font("Tahoma", 10.0!, FontStyle.Bold)

            grdParameters.Dock = DockStyle.Top
            grdParameters.ReadOnly = True
            grdParameters.AllowUserToAddRows = False
            grdParameters.AllowUserToDeleteRows = False
            grdParameters.RowHeadersVisible = False
            grdParameters.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            grdParameters.Columns.Add("Parameter", "پارامتر")
            grdParameters.Columns.Add("Value", "مقدار")

            tabTables.Dock = DockStyle.Fill
            ' Fill first, so that the docked-top controls take their room before it.
            Controls.Add(tabTables)
            Controls.Add(grdParameters)
            Controls.Add(lblReportName)
            Controls.Add(ToolBar)
            Size = New Size(600, 400)
        End Sub

#Region " Properties "

        ''' <summary>
        ''' گزارش نمایش داده شده: یک ReportDocument یا یک کلاس Cached... که گزارش را می سازد.
        ''' </summary>
        Public Property ReportSource() As Object
            Get
                Return mReportSource
            End Get
            Set(ByVal value As Object)
                If TypeOf value Is ICachedReport Then value = CType(value, ICachedReport).CreateReport()
                mReportSource = value
                RefreshReport()
            End Set
        End Property

        Public Property ShowPrintButton() As Boolean
            Get
                Return btnPrint.Visible
            End Get
            Set(ByVal value As Boolean)
                btnPrint.Visible = value
            End Set
        End Property

        Public Property ShowExportButton() As Boolean
            Get
                Return btnExport.Visible
            End Get
            Set(ByVal value As Boolean)
                btnExport.Visible = value
            End Set
        End Property

        Public Property ShowRefreshButton() As Boolean
            Get
                Return btnRefresh.Visible
            End Get
            Set(ByVal value As Boolean)
                btnRefresh.Visible = value
            End Set
        End Property

        Public Property DisplayToolbar() As Boolean
            Get
                Return ToolBar.Visible
            End Get
            Set(ByVal value As Boolean)
                ToolBar.Visible = value
            End Set
        End Property

        ''' <summary>
        ''' گزارش بی قالب گروه ندارد؛ مقدار تنها نگه داشته می شود.
        ''' </summary>
        Public Property DisplayGroupTree() As Boolean
            Get
                Return mDisplayGroupTree
            End Get
            Set(ByVal value As Boolean)
                mDisplayGroupTree = value
            End Set
        End Property

#End Region

#Region " Methods "

        Private ReadOnly Property Report() As ReportDocument
            Get
                Return TryCast(mReportSource, ReportDocument)
            End Get
        End Property

        ''' <summary>
        ''' نمایش را از آنچه اکنون در گزارش است از نو می سازد.
        ''' </summary>
        Public Sub RefreshReport()
            grdParameters.Rows.Clear()
            While tabTables.TabPages.Count > 0
                tabTables.TabPages(0).Dispose()
            End While
            lblReportName.Text = ""
            If Report Is Nothing Then Return

            lblReportName.Text = Report.ReportName
            For Each Field As ParameterFieldDefinition In Report.DataDefinition.ParameterFields.All
                grdParameters.Rows.Add(Field.Name, Field.ValueText)
            Next
            grdParameters.Height = Math.Min(grdParameters.ColumnHeadersHeight + grdParameters.RowTemplate.Height * grdParameters.Rows.Count + 4, 160)
            grdParameters.Visible = grdParameters.Rows.Count > 0
            AddTables(Report, "")
            For Each Subreport As ReportDocument In Report.Subreports
                AddTables(Subreport, Subreport.ReportName & ": ")
            Next
            ApplyZoom()
        End Sub

        Private Sub AddTables(ByVal Document As ReportDocument, ByVal Prefix As String)
            For Each Table As Table In Document.Database.Tables.All
                Dim Page As New TabPage(Prefix & Table.Name)
                Dim Grid As New DataGridView
                Grid.Dock = DockStyle.Fill
                Grid.ReadOnly = True
                Grid.AllowUserToAddRows = False
                Grid.AllowUserToDeleteRows = False
                Grid.DataSource = Table.Data
                Page.Controls.Add(Grid)
                tabTables.TabPages.Add(Page)
            Next
        End Sub

        ''' <summary>
        ''' بزرگنمایی به درصد؛ 1 (پهنای صفحه) و 2 (کل صفحه) اندازه عادی اند.
        ''' </summary>
        Public Sub Zoom(ByVal zoomLevel As Integer)
            mZoom = IIf(zoomLevel <= 2, 100, zoomLevel)
            ApplyZoom()
        End Sub

        Private Sub ApplyZoom()
            Dim f As New Font("Tahoma", 8.25! * mZoom / 100)
            grdParameters.Font = f
            tabTables.Font = f
        End Sub

        ''' <summary>
        ''' متن گزارش را به چاپگری که در پنجره چاپ برگزیده شود می فرستد.
        ''' </summary>
        Public Overridable Sub PrintReport()
            If Report Is Nothing Then Return
            Using Dialog As New PrintDialog
                Dialog.Document = Report.MakePrintDocument()
                Dialog.AllowSomePages = True
                Dialog.UseEXDialog = True
                If Dialog.ShowDialog(Me) = DialogResult.OK Then Dialog.Document.Print()
            End Using
        End Sub

        ''' <summary>
        ''' متن گزارش را در فایلی که کاربر برمی گزیند می نویسد.
        ''' </summary>
        Public Sub ExportReport()
            If Report Is Nothing Then Return
            Using Dialog As New SaveFileDialog
                Dialog.Filter = "Text (*.txt)|*.txt"
                Dialog.FileName = IO.Path.GetFileNameWithoutExtension(Report.ReportName) & ".txt"
                If Dialog.ShowDialog(Me) = DialogResult.OK Then Report.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.Text, Dialog.FileName)
            End Using
        End Sub

#End Region

    End Class

End Namespace
