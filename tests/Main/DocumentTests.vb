Imports الماس

''' <summary>The main application's windows that other parts open by name: documents and the report window.</summary>
Public Class DocumentTests

    <Fact>
    Public Sub VoucherWindowShowsTheVoucherAskedFor()
        Program.SignIn()
        ' Old rows for voucher 9001 are deleted first, items before the header; @p0 fills both
        ' Sharh values.
        Db.Execute("FentedorACC14031", "Delete From SanadITM Where S_Sanad = 9001; Delete From Sanad Where S_Sanad = 9001; " & _
                   "Insert Into Sanad (S_Sanad, S_Date) Values (9001, '1403/02/10'); " & _
                   "Insert Into SanadITM (S_Sanad, Radif, Acc, Sharh, Bed, Bes) Values (9001, 1, '1001', @p0, 2500, 0); " & _
                   "Insert Into SanadITM (S_Sanad, Radif, Acc, Sharh, Bed, Bes) Values (9001, 2, '6001', @p0, 0, 2500)", "فروش نقدی")
        ' Finally removes the inserted voucher even if an assertion fails.
        Try
            Dim result As String = UI.Run(Function()
                                              ' As 012's search window opens it: a field of the main window, child of it.
                                              frmMain.frmSanad = New accSanad()
                                              frmMain.frmSanad.MdiParent = frmMain
                                              ' S_Sanad is set before Show, so the window loads
                                              ' that voucher.
                                              frmMain.frmSanad.S_Sanad = 9001
                                              frmMain.frmSanad.Show()
                                              UI.Pump()
                                              ' Find with True searches nested controls too; the
                                              ' first match is used.
                                              Dim grd As DataGridView = frmMain.frmSanad.Controls.Find("grdITM", True)(0)
                                              Dim header As String = frmMain.frmSanad.Controls.Find("lblHeader", True)(0).Text
                                              ' The checks are packed into one string so the UI
                                              ' thread returns a single value; row 1, cell 2 is
                                              ' the account column of the '6001' line.
                                              Dim s As String = grd.Rows.Count & "|" & grd.Rows(1).Cells(2).Value & "|" & header.Contains("1403/02/10")
                                              frmMain.frmSanad.Close()
                                              UI.Pump()
                                              ' After Close, frmMain.frmSanad must be Nothing:
                                              ' closing the window clears the field that points to
                                              ' it.
                                              Return s & "|" & (frmMain.frmSanad Is Nothing)
                                          End Function)
            ' Two lines, the second on the sales account by its name; closing clears the main window's field.
            Assert.Equal("2|فروش کالا|True|True", result)
        Finally
            ' The same deletes as the setup, items before header.
            Db.Execute("FentedorACC14031", "Delete From SanadITM Where S_Sanad = 9001; Delete From Sanad Where S_Sanad = 9001")
        End Try
    End Sub

    <Fact>
    Public Sub LoadingReportItemIsShownUntilTheReportWindowOpens()
        Program.SignIn()
        Dim result As String = UI.Run(Function()
                                          ' StartLoadReport returns a strip item carrying the
                                          ' report's title; a non-null Owner means it is showing.
                                          Dim item As ToolStripItem = frmMain.StartLoadReport("ليست سفارش كالا")
                                          Dim shownWhileLoading As Boolean = item.Owner IsNot Nothing AndAlso item.Text.Contains("ليست سفارش كالا")
                                          Dim rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
                                          Dim dt As New DataTable("Kala")
                                          dt.Columns.Add("K_Name")
                                          dt.Rows.Add("چای")
                                          ' A one-row table gives the report document some data to
                                          ' show.
                                          rpt.SetDataSource(dt)
                                          Dim view As New sysViewReport("")
                                          view.CrView.ReportSource = rpt
                                          ' EndLoadReport removes the item, so its Owner becomes
                                          ' Nothing.
                                          frmMain.EndLoadReport(item)
                                          view.Show()
                                          UI.Pump()
                                          ' The report window must be an MDI child of frmMain and
                                          ' keep the report source that was given to it.
                                          Dim s As String = shownWhileLoading & "|" & (item.Owner Is Nothing) & "|" & (view.MdiParent Is frmMain) & "|" & (view.CrView.ReportSource Is rpt)
                                          view.Close()
                                          Return s
                                      End Function)
        Assert.Equal("True|True|True|True", result)
    End Sub

End Class
