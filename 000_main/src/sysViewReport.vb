''' <summary>
''' پنجره نمایش گزارش: گزارش آماده شده در CrView نمایش داده، چاپ یا صادر می شود.
''' </summary>
Public Class sysViewReport
    Inherits System.Windows.Forms.Form

    Public WithEvents CrView As CrystalDecisions.Windows.Forms.CrystalReportViewer

    ''' <summary>
    ''' PrintCommand: SQL run on the year database each time the user prints the report from this window
    ''' (a reprinted invoice counts its prints); "" for none.
    ''' </summary>
    Public Sub New(ByVal PrintCommand As String)
        MyBase.New()
        InitializeComponent()
        CType(CrView, ReportViewer).PrintCommand = PrintCommand
    End Sub

    Private Class ReportViewer
        Inherits CrystalDecisions.Windows.Forms.CrystalReportViewer

        Public PrintCommand As String

        Public Overrides Sub PrintReport()
            MyBase.PrintReport()
            If PrintCommand <> "" Then
                Dim cmd As New SqlClient.SqlCommand(PrintCommand, DBYear)
                cmd.ExecuteNonQuery()
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Shown as a window of the main form; ShowDialog (the reports built on their own thread) keeps it
    ''' a top-level form, since a modal form can't be a child window.
    ''' </summary>
    Public Shadows Sub Show()
        If frmMain IsNot Nothing AndAlso frmMain.IsMdiContainer AndAlso Not frmMain.InvokeRequired Then Me.MdiParent = frmMain
        MyBase.Show()
    End Sub

    ''' <summary>
    ''' FormClosed handler for a window shown with Show: releases the report the window showed.
    ''' </summary>
    Public Shared Sub CloseReport(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        ReleaseReport(TryCast(CType(sender, sysViewReport).CrView.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument))
    End Sub

    ''' <summary>
    ''' Closes and disposes a report, also one whose window was never shown; Nothing is passed over.
    ''' </summary>
    Public Shared Sub ReleaseReport(ByVal rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If rpt IsNot Nothing Then
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub

    Private Sub InitializeComponent()
        Me.CrView = New ReportViewer
        Me.SuspendLayout()
        '
        'CrView
        '
        Me.CrView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrView.Name = "CrView"
        '
        'sysViewReport
        '
        Me.ClientSize = New System.Drawing.Size(800, 560)
        Me.Controls.Add(Me.CrView)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.KeyPreview = True
        Me.Name = "sysViewReport"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "نمایش گزارش"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
    End Sub

    Private Sub sysViewReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Icon = GetResIcon("الماس.Diamond.ico")
    End Sub

    Private Sub sysViewReport_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

End Class
