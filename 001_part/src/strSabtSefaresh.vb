Imports الماس

''' <summary>
''' کلاس مربوط به فرم ثبت سفارش
''' </summary>
''' <remarks></remarks>
Public Class strSabtSefaresh
    Inherits clsForm
#Region " My Constructor & Var "
    ''' <summary>
    ''' DataView کل اطلاعات در یک 
    ''' </summary>
    ''' <remarks></remarks>
    Private dv As New DataView
    ''' <summary>
    ''' این متغیر، اطلاعات جدول را در خود جای میدهد
    ''' </summary>
    ''' <remarks></remarks>
    Private dt As New DataTable("tblITM")
    ''' <summary>
    ''' طول رشته تاریخ
    ''' </summary>
    ''' <remarks></remarks>
    Private Const nDate As Integer = 10
    ''' <summary>
    ''' برای پر کردن جدول و فیلر نمودن آن بر اساس سال جاری میباشد
    ''' </summary>
    ''' <remarks></remarks>
    Private sdaHdr As New SqlClient.SqlDataAdapter(" Select dbo.GetMojodi(K_Code, -1, S1_Date) as Mojodi, Case S2_Kind When 0 Then 'انجام نشده' When 1 Then 'در حین انجام' Else 'انجام شده' End As KindName, * " & _
                               " From Sefaresh1 Join Sefaresh2 On S1_No = S2_no Join Kala On S2_Kala = K_Code", DBYear)
#End Region
#Region "برای ویرایش کنترلها و غیره جهت تغییردر نحوه نمایش کنترل اطلاعات"
    ''' <summary>
    ''' این متغیر اطلاعات نحوه اتصال کنترلها به جدول را در خود جای میدهد
    ''' </summary>
    ''' <remarks></remarks>
    Private cm As CurrencyManager
#End Region
#Region "Form Load & Unload & Setting"

    ''' <summary>
    ''' این تابع، اطلاعات را از دیتابیس واکشی نموده و در کنترل ثبت میکند
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        'تعیین متخصصات
        dt.Clear()
        sdaHdr.Fill(dt)
        dv.Table = dt
        dv.AllowDelete = False
        dv.AllowNew = False
        grdITM.DataSource = dv
        grdITM.TableStyles(0).MappingName = dv.Table.TableName
        grdITM.SetColumnSize = 0
        'تشکیل ریسمان
        cm = CType(Me.BindingContext.Item(dv), CurrencyManager)
    End Sub
    ''' <summary>
    ''' این تابعاطلاعات فرم شاغل در ریسمان را واکشی نموده 
    ''' و در کنترلهای متناظر ثبت میکند
    ''' </summary>
    ''' <param name="sender"></param><param name="e"></param>
    ''' <remarks></remarks>
    Private Sub strSabtSefaresh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        SetData()

        btnRefreshEnabled = True
        grdITM.Tip = Tip
        RefreshFilter()

        rdbKharid.Checked = GetSetting(ProgramRegEdit, "SeKh", "0", CStr(True))
        rdbEstlam.Checked = GetSetting(ProgramRegEdit, "SeKh", "1", CStr(False))
        rdbKind1.Checked = GetSetting(ProgramRegEdit, "SeKh", "2", CStr(True))
        rdbKind2.Checked = GetSetting(ProgramRegEdit, "SeKh", "3", CStr(False))
        rdbKind3.Checked = GetSetting(ProgramRegEdit, "SeKh", "4", CStr(False))
        chkDateE.CheckState = CType(CInt(GetSetting(ProgramRegEdit, "SeKh", "5", "1")), CheckState)

        Me.Cursor = Cursors.Default
        Me.WindowState = FormWindowState.Maximized

    End Sub
    ''' <summary>
    ''' ذخیره اطلاعات مربوط به تنظیمات کنترلها در رجیستری
    ''' </summary>
    ''' <param name="sender"></param><param name="e"></param>
    ''' <remarks></remarks>
    Private Sub strSabtSefaresh_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        'ذخیره اطلاعات کنترلها
        SaveSetting(ProgramRegEdit, "SeKh", "0", CStr(rdbKharid.Checked))
        SaveSetting(ProgramRegEdit, "SeKh", "1", CStr(rdbEstlam.Checked))
        SaveSetting(ProgramRegEdit, "SeKh", "2", CStr(rdbKind1.Checked))
        SaveSetting(ProgramRegEdit, "SeKh", "3", CStr(rdbKind2.Checked))
        SaveSetting(ProgramRegEdit, "SeKh", "4", CStr(rdbKind3.Checked))
        SaveSetting(ProgramRegEdit, "SeKh", "5", CStr(CInt(chkDateE.CheckState)))

    End Sub

    ''' <summary>
    ''' این تابع در صورت تغییر حالت تمام موارد، بعد از انقضاء و قبل از انقضاء
    ''' تغییرات را اعمال میکند
    ''' </summary>
    ''' <param name="sender"></param><param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkDateE_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDateE.CheckStateChanged
        Select Case chkDateE.CheckState
            Case CheckState.Checked
                chkDateE.Text = "تمام موارد"
            Case CheckState.Indeterminate
                chkDateE.Text = "قبل از انقضاء"
            Case CheckState.Unchecked
                chkDateE.Text = "بعد از انقضاء"
        End Select
        RefreshFilter()
    End Sub
#End Region
#Region " Button Event"
    ''' <summary>
    ''' دستور پشتیبانی
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub btnHelp_Click()
        Help.ShowHelp(Me, HelpURL, "URL/ورودي%20انبار/ثبت%20سفارشات.htm")
    End Sub

    ''' <summary>
    ''' این تابع زمانی اجرا میشود که نوع عملیات عوض شود و آنگاه اطلاعات را فیلتر میکند
    ''' </summary>
    ''' <param name="sender"></param><param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdbKind_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbEstlam.CheckedChanged, _
    rdbKind1.CheckedChanged, rdbKind3.CheckedChanged, rdbKind2.CheckedChanged, rdbKharid.CheckedChanged

        RefreshFilter()
    End Sub

    ''' <summary>
    ''' این تابع در زمان تغییر مقدار کنترل تاریخ اطلاعات را فیلتر میکند
    ''' </summary>
    ''' <param name="sender"></param><param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDateFrom.TextChanged, txtDateTo.TextChanged

        RefreshFilter()

    End Sub
#End Region
#Region " Functions & Sub "

    ''' <summary>
    ''' این تابع با توجه به شرایط تعیین شده برای فیلتر کردن
    ''' اطلاعات اقدام به فیلتر کردن آنها مینماید
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RefreshFilter()

        If dv.Table Is Nothing Then Exit Sub
        Dim sFilter As String = ""
        'نوع خرید و استعلام
        sFilter = "S1_Kind = " & IIf(rdbKharid.Checked = False, "0", "1") & " and "
        'نوع سفارش سفارش درب د رنظر گرفتن نوع سفارش - انجام شده ، در حال انجام ، انجام نشده
        sFilter += "S2_Kind = " & IIf(rdbKind1.Checked = True, "0", IIf(rdbKind2.Checked = True, "1", "2")) & " and "
        If InStr(txtDateFrom.Text, "_") <> 0 OrElse txtDateFrom.Text = "" Then
        Else
            sFilter += "S1_Date >= '" & txtDateFrom.Text & "' and "
        End If
        If InStr(txtDateTo.Text, "_") <> 0 OrElse txtDateTo.Text = "" Then
        Else
            sFilter += "S1_Date <= '" & txtDateTo.Text & "' and "
        End If

        If txtKalaName.Text <> "" Then
            If txtKala.Text <> "" Then
                sFilter += "K_Code = " & txtKala.Text & " and "
            End If
        End If

        If chkDateE.CheckState = CheckState.Indeterminate Then
            sFilter += "S2_DateE <= '" & sysInfo.today.Substring(0, nDate) & "' and "
        ElseIf chkDateE.CheckState = CheckState.Unchecked Then
            sFilter += "S2_DateE >= '" & sysInfo.today.Substring(0, nDate) & "' and "
        End If

        dv.RowFilter = sFilter.Substring(0, sFilter.Length - 4)
        btnPrintEnabled = IIf(cm.Position = -1, False, True)
    End Sub
    ''' <summary>
    ''' این تابع با باز شدن دیالوگ ثبت سفارشات اقدام به ویرایش یا ثبت مجدد مینماید
    ''' </summary>
    ''' <param name="sender"></param><param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSabt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSabt.Click

        If cm.Position = -1 Then Exit Sub
        Dim dlgForm As New dlgStrSabtSefaresh
        dlgForm.cmbKind.SelectedIndex = CInt(dv.Item(cm.Position)("S2_Kind"))
        dlgForm.txtDate.Text = CStr(dv.Item(cm.Position)("S2_DateR"))
        dlgForm.no = CInt(dv.Item(cm.Position)("S2_No"))
        dlgForm.radif = CInt(dv.Item(cm.Position)("S2_Radif"))
        dlgForm.num = CInt(dv.Item(cm.Position)("S2_Num"))
        If dlgForm.ShowDialog() = DialogResult.OK Then
            btnRefresh_Click()
        End If
        dlgForm.Dispose()

    End Sub

    ''' <summary>
    ''' بازخوانی اطلاعات از دیتابیس و اعمال فیلتر
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub btnRefresh_Click()
        dt.Clear()
        sdaHdr.Fill(dt)
        RefreshFilter()
    End Sub
#End Region
#Region " Report "
    ''' <summary>
    ''' این تابع زمانی اجرا میشود که بر روی دکمه چاپ زده شود.اقدام به چاپ اطلاعات میکند
    ''' </summary>
    ''' <remarks>چک و بررسی آن در صورت عدم وجود گزارش مربوطه و نمایش اطلاعات در آن</remarks>
    Public Overrides Sub btnPrint_Click()

        If btnPrintEnabled = False Or cm.Position = -1 Then
            Exit Sub
        End If

        'فعال بودن پرینت توسط ابزار
        If sysAccess.U_List = False Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        End If

        If Not (indxRpt Is Nothing) Then
            Exit Sub
        Else
            indxRpt = frmMain.StartLoadReport("سفارشات")
            OpenReport()
        End If
    End Sub

    Private indxRpt As System.Windows.Forms.ToolStripItem
    Private newThread As Threading.Thread

    Private Function BuildReportFilter(ByVal cmd As SqlClient.SqlCommand) As String
        Dim sFilter As String = ""
        sFilter = "S1_Kind = @S1_Kind and "
        cmd.Parameters.AddWithValue("@S1_Kind", If(rdbKharid.Checked = False, 0, 1))
        sFilter += "S2_Kind = @S2_Kind and "
        cmd.Parameters.AddWithValue("@S2_Kind", If(rdbKind1.Checked = True, 0, If(rdbKind2.Checked = True, 1, 2)))
        If Not (InStr(txtDateFrom.Text, "_") <> 0 OrElse txtDateFrom.Text = "") Then
            sFilter += "S1_Date >= @DateFrom and "
            cmd.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
        End If
        If Not (InStr(txtDateTo.Text, "_") <> 0 OrElse txtDateTo.Text = "") Then
            sFilter += "S1_Date <= @DateTo and "
            cmd.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
        End If
        If txtKalaName.Text <> "" AndAlso txtKala.Text <> "" Then
            sFilter += "K_Code = @K_Code and "
            cmd.Parameters.AddWithValue("@K_Code", txtKala.Text)
        End If
        If chkDateE.CheckState = CheckState.Indeterminate Then
            sFilter += "S2_DateE <= @Today and "
            cmd.Parameters.AddWithValue("@Today", sysInfo.today.Substring(0, nDate))
        ElseIf chkDateE.CheckState = CheckState.Unchecked Then
            sFilter += "S2_DateE >= @Today and "
            cmd.Parameters.AddWithValue("@Today", sysInfo.today.Substring(0, nDate))
        End If
        Return sFilter.Substring(0, sFilter.Length - 4)
    End Function
    Public Sub OpenReport()
        Try

            'مشخص کردن اطلاعات مورد نظر گزارش
            Dim crParam As CrystalDecisions.Shared.ParameterValues = New CrystalDecisions.Shared.ParameterValues
            Dim crParamDiscVal As CrystalDecisions.Shared.ParameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
            Dim rptForm As rptStrSabtSefaresh = New rptStrSabtSefaresh
            Dim dt As New DataTable

            Dim cmd As New System.Data.SqlClient.SqlCommand("", DBYear)
            cmd.CommandText = " Select dbo.GetMojodi(K_Code, -1, S1_Date) as Mojodi, dbo.GetLastKharid(K_Code, -1, S1_Date) as LastKharid, " & _
                              " Case S2_Kind When 0 Then 'انجام نشده' When 1 Then 'در حین انجام' Else 'انجام شده' End As KindName, * " & _
                              " From Sefaresh1 Join Sefaresh2 On S1_No = S2_no Join Kala On S2_Kala = K_Code Where " & BuildReportFilter(cmd)
            Dim sda As New System.Data.SqlClient.SqlDataAdapter(cmd)
            sda.Fill(dt)
            rptForm.Database.Tables(0).SetDataSource(dt)


            crParamDiscVal.Value = IIf(rdbKharid.Checked = True, rdbKharid.Text, rdbEstlam.Text)
            crParam.Add(crParamDiscVal)
            rptForm.DataDefinition.ParameterFields("Kind1").ApplyCurrentValues(crParam)


            crParamDiscVal.Value = IIf(rdbKind1.Checked = True, rdbKind1.Text, IIf(rdbKind2.Checked = True, rdbKind2.Text, rdbKind3.Text))
            crParam.Add(crParamDiscVal)
            rptForm.DataDefinition.ParameterFields("Kind2").ApplyCurrentValues(crParam)

            crParamDiscVal.Value = IIf(txtKalaName.Text <> "", txtKala.Text, "")
            crParam.Add(crParamDiscVal)
            rptForm.DataDefinition.ParameterFields("KCode").ApplyCurrentValues(crParam)

            crParamDiscVal.Value = txtKalaName.Text
            crParam.Add(crParamDiscVal)
            rptForm.DataDefinition.ParameterFields("KName").ApplyCurrentValues(crParam)

            crParamDiscVal.Value = KindVahed.K_RGHM
            crParam.Add(crParamDiscVal)
            rptForm.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(crParam)

            crParamDiscVal.Value = الماس.clsGeneralModule.DateTime()
            crParam.Add(crParamDiscVal)
            rptForm.DataDefinition.ParameterFields("DateTime").ApplyCurrentValues(crParam)

            crParamDiscVal.Value = IIf(InStr(txtDateFrom.Text, "_") = 0, txtDateFrom.Text, "")
            crParam.Add(crParamDiscVal)
            rptForm.DataDefinition.ParameterFields("DateFrom").ApplyCurrentValues(crParam)

            crParamDiscVal.Value = IIf(chkDateE.CheckState = CheckState.Checked, "تمام موارد", IIf(chkDateE.CheckState = CheckState.Indeterminate, "قبل از انقضاء", "بعد از انقضاء"))
            crParam.Add(crParamDiscVal)
            rptForm.DataDefinition.ParameterFields("DateE").ApplyCurrentValues(crParam)

            crParamDiscVal.Value = IIf(InStr(txtDateTo.Text, "_") = 0, txtDateTo.Text, "")
            crParam.Add(crParamDiscVal)
            rptForm.DataDefinition.ParameterFields("DateTo").ApplyCurrentValues(crParam)

            crParamDiscVal.Value = IIf(CBool(Prn_Msg.rowStr.Item("PM_Title")), sysLogin.CompanyName, "")
            crParam.Add(crParamDiscVal)
            rptForm.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(crParam)

            'ایجاد یک نمونه جدید از فرم نمایش گزارش
            Dim frmViewRpt As New sysViewReport("")
            frmViewRpt.CrView.ReportSource = rptForm
            frmViewRpt.Text = "گزارش سفارشات"


            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            frmViewRpt.Show()

            frmViewRpt = Nothing
        Catch ex As Exception
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        newThread = Nothing
    End Sub
#End Region
#Region " Grid"
    Private Sub grdITM_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdITM.DoubleClick
        btnSabt_Click(Nothing, Nothing)
    End Sub
#End Region

#Region "كالا"
    Private WithEvents PopupMenuKala As dlgStrMenuKala
    Private Sub txtKala_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKala.DropDown
        PopupMenuKala = New dlgStrMenuKala(dlgStrMenuKala.BankName.Name, _
                                    "", _
                                    0, sender)
    End Sub
    Private Sub PopupMenuKala_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuKala.Closed
        If PopupMenuKala.returnTitle = "" Then
        Else
            txtKala.Text = PopupMenuKala.returnCode
            txtKalaName.Text = PopupMenuKala.returnTitle
            RefreshFilter()
        End If
        PopupMenuKala.Dispose()
    End Sub
    ''' <summary>
    ''' در صورت ورود دستی به کادر کدكالا و حذف آن توسط كاربر، 
    ''' اقدام به پر كردن كادر كالا می كند
    ''' </summary>
    ''' <param name="sender"></param><param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKala_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKala.Leave
        If (txtKala.Text = "") Then
            txtKalaName.Text = ""
        Else
            Dim cmd As New SqlClient.SqlCommand("SELECT K_Name FROM Kala WHERE K_Log = 1 and K_code = @K_Code", DBYear)
            cmd.Parameters.AddWithValue("@K_Code", txtKala.Text)
            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
            Try
                txtKalaName.Text = ""
                dr.Read()
                txtKalaName.Text = dr.Item(0)

            Catch
            End Try
            dr.Close()

        End If
        RefreshFilter()
    End Sub

#End Region
#Region "تاريخ"
    Private Sub txtDateFrom_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDateFrom.Load
    End Sub

    Private Sub txtDateTo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDateTo.Load

    End Sub
#End Region
    Private Sub grdITM_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles grdITM.Navigate

    End Sub
End Class
