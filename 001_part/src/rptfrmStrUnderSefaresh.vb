' Builds a report of items from Kala joined with KalaM where the dbo.GetMojodi value for a given
' Anbar and date falls below KM_MinMoj, and shows it in a Crystal Reports viewer. The user picks
' an Anbar code and an optional range of GorohK codes, either by typing or through dlgAccMenuCode
' popups. Each popup's Closed handler copies the chosen code and title back into the form. The
' Leave handlers look the typed code up in the database and fill the title. On load, the Anbar
' code is prefilled when only one flagged Anbar row exists. btnReport validates the input,
' GetDataSet runs the query, and OpenReport passes the rows and header texts to
' rptStrUnderSefaresh.
Imports System.data.sqlclient
Imports Class_Library
Imports الماس
Public Class rptfrmStrUnderSefaresh
    Private WithEvents PopupMenuFGrp As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuTGrp As الماس.dlgAccMenuCode
    Private WithEvents PopupMenu As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuKala As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuMarkaz As الماس.dlgAccMenuCode

    ''' <summary>
    ''' Holds the token returned by frmMain.StartLoadReport; every exit of OpenReport passes it to
    ''' frmMain.EndLoadReport and then clears it.
    ''' </summary>
    Private indxRpt As ToolStripItem

    ''' <summary>
    ''' Requires an Anbar code. OpenReport is reached only after this check, so the query it runs
    ''' always includes the KM_Anbar filter.
    ''' </summary>
    Private Function checkInf() As Boolean
        If cmbAnbar.Text = "" Then
            MessageBox.ShowMessage(".كد انبار را وارد نمایید", MessageBox.MessageDlgType.OK)
            cmbAnbar.Focus()
            Return False
        End If
        Return True
    End Function

    Private newThread As System.Threading.Thread

    ''' <summary>
    ''' Checks run in this order: input, then print permission (sysAccess.U_List), and only then the
    ''' loading indicator starts, so a rejected request never leaves an indicator open.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        If Not checkInf() Then Exit Sub
        If sysAccess.U_List = False Then
            MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", MessageBox.MessageDlgType.OK)
            Exit Sub
        End If
        Me.indxRpt = frmMain.StartLoadReport("زیر نقطه سفارش")
        OpenReport()
    End Sub

    Private Sub OpenReport()
        Try
            Dim ds As DataSet = GetDataSet()
            ' An empty result closes the loading indicator and returns before any report object is
            ' created.
            If ds.Tables(0).Rows.Count = 0 Then
                MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", MessageBox.MessageDlgType.Warning)
                frmMain.EndLoadReport(indxRpt) : indxRpt = Nothing : newThread = Nothing
                Exit Sub
            End If

            ' One ParameterDiscreteValue is reused: each block sets its Value, adds it to pv, and
            ' applies pv to one named report field.
            Dim pv As New CrystalDecisions.Shared.ParameterValues
            Dim dpv As New CrystalDecisions.Shared.ParameterDiscreteValue
            Dim report As New rptStrUnderSefaresh

            report.Database.Tables(0).SetDataSource(ds.Tables(0))
            dpv.Value = KindVahed.K_RGHM
            pv.Add(dpv)
            report.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(pv)
            ' The masked date still holds an underscore when it is not fully typed; such a date is
            ' sent to the report as an empty string.
            dpv.Value = IIf(InStr(txtDateFrom.Text, "_") = 0, txtDateFrom.Text, "")
            pv.Add(dpv)
            report.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(pv)
            ' The header shows "code / title" for the chosen Anbar, or the all-warehouses text
            ' when the code is empty.
            dpv.Value = IIf(cmbAnbar.Text = "", "همه انبارها", cmbAnbar.Text & " / " & txtAnbar.Text)
            pv.Add(dpv)
            report.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(pv)
            dpv.Value = IIf(txtFromGrp.Text = "", "", txtFromGrp.Text & " / " & txtTitleFromGrp.Text)
            pv.Add(dpv)
            report.DataDefinition.ParameterFields("pvFrom").ApplyCurrentValues(pv)
            dpv.Value = IIf(txtToGrp.Text = "", "", txtToGrp.Text & " / " & txtTitleToGrp.Text)
            pv.Add(dpv)
            report.DataDefinition.ParameterFields("pvTo").ApplyCurrentValues(pv)
            ' Prn_Msg.rowStr("PM_Title") acts as a flag: when true the company name is printed,
            ' otherwise a single space.
            dpv.Value = IIf(Prn_Msg.rowStr("PM_Title"), sysLogin.CompanyName, " ")
            pv.Add(dpv)
            report.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(pv)
            If Prn_Msg.rowStr("PM_up_Yes") = True Then
                dpv.Value = Prn_Msg.rowStr("PM_up_txt")
            Else : dpv.Value = " "
            End If
            pv.Add(dpv)
            report.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(pv)
            If Prn_Msg.rowStr("PM_dn_Yes") = True Then
                dpv.Value = Prn_Msg.rowStr("PM_dn_txt")
            Else : dpv.Value = " "
            End If
            pv.Add(dpv)
            report.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(pv)
            ' The Bold parameter receives 1 or 0 from the PM_Big flag.
            If Prn_Msg.rowStr("PM_Big") = True Then
                dpv.Value = 1
            Else : dpv.Value = 0
            End If
            pv.Add(dpv)
            report.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(pv)

            ' The loading indicator is closed before the viewer is shown.
            Dim crv As New sysViewReport("")
            crv.CrView.ShowExportButton = True
            crv.CrView.ReportSource = report
            crv.Text = "زیر نقطه سفارش"
            frmMain.EndLoadReport(indxRpt) : indxRpt = Nothing
            crv.Show()
            crv = Nothing
        Catch ex As Exception
            ' Any error while building the report closes the indicator and shows the exception
            ' message.
            frmMain.EndLoadReport(indxRpt) : indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
        End Try
        newThread = Nothing
    End Sub

    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        ' Opens the Anbar picker tied to cmbAnbar; its result arrives in PopupMenu_Closed.
        PopupMenu = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.Anbar, "", 2, Me.cmbAnbar)
    End Sub
    Private Sub PopupMenu_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        ' An empty returnCode means nothing was chosen, so the fields keep their values. The popup
        ' is disposed either way.
        If PopupMenu.returnCode <> "" Then
            txtAnbar.Text = PopupMenu.returnTitle : cmbAnbar.Text = PopupMenu.returnCode
        End If
        PopupMenu.Dispose()
    End Sub

    Private Sub cmbAnbar_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        If cmbAnbar.Text = "" Then txtAnbar.Text = "" : Exit Sub
        ' The typed code is converted with CLng for the lookup. The stored A_Code is then written
        ' back, so the box shows the database form of the code.
        Dim cmd As New SqlCommand("SELECT  A_Name,A_Code FROM Anbar WHERE A_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", CLng(cmbAnbar.Text))
        Dim reader As SqlDataReader = cmd.ExecuteReader()
        Try
            ' When no row matches, Read returns false and reader(0) throws; the Catch clears the
            ' title.
            reader.Read()
            txtAnbar.Text = reader(0).ToString()
            cmbAnbar.Text = reader(1).ToString()
        Catch
            txtAnbar.Text = ""
        End Try
        reader.Close()
    End Sub
    Private Sub CheckForAnbarCount()
        ' Fills the Anbar fields only when exactly one row has A_Flag = 1. Query errors are
        ' ignored and the fields are left empty.
        Dim da As New SqlDataAdapter("SELECT  A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", DBYear)
        Dim ds As New DataSet

        Try
            da.Fill(ds)
            If ds.Tables(0).Rows.Count = 1 Then
                cmbAnbar.Text = ds.Tables(0).Rows(0).Item(0)
                txtAnbar.Text = ds.Tables(0).Rows(0).Item(1)
            End If
        Catch : End Try
    End Sub

    Private Sub rptfrmStrUnderSefaresh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call CheckForAnbarCount()
    End Sub

    Private Sub txtFromGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.DropDown
        PopupMenuFGrp = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.GorohK, "", 2, Me.txtFromGrp)
    End Sub
    Private Sub txtToGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.DropDown
        PopupMenuTGrp = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.GorohK, "", 8, Me.txtToGrp)
    End Sub
    ''' <summary>
    ''' After a pick, the Leave handler is called directly so the code and title are looked up again
    ''' the same way as typed input.
    ''' </summary>
    Private Sub PopupMenuK_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenuFGrp.Closed
        If PopupMenuFGrp.returnCode <> "" Then
            txtFromGrp.Text = PopupMenuFGrp.returnCode
            txtTitleFromGrp.Text = PopupMenuFGrp.returnTitle
            txtFromGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuFGrp.Dispose()
    End Sub
    Private Sub PopupMenuTGrp_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenuTGrp.Closed
        If PopupMenuTGrp.returnCode <> "" Then
            txtToGrp.Text = PopupMenuTGrp.returnCode : txtTitleToGrp.Text = PopupMenuTGrp.returnTitle
            txtToGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuTGrp.Dispose()
    End Sub

    Private Sub txtFromGrp_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFromGrp.Leave
        If txtFromGrp.Text = "" Then txtTitleFromGrp.Text = "" : Exit Sub
        Dim cmd As New SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", txtFromGrp.Text)
        Dim reader As SqlDataReader = cmd.ExecuteReader()
        Try
            ' The title is cleared first, so a code that is not found leaves an empty title
            ' instead of a stale one.
            txtTitleFromGrp.Text = ""
            reader.Read()
            txtTitleFromGrp.Text = CStr(reader(0))
            txtFromGrp.Text = CStr(reader(1))
        Catch
        End Try
        reader.Close()
    End Sub
    Private Sub txtToGrp_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtToGrp.Leave
        If txtToGrp.Text = "" Then txtTitleToGrp.Text = "" : Exit Sub
        Dim cmd As New SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", DBYear)
        cmd.Parameters.AddWithValue("@Code", txtToGrp.Text)
        Dim reader As SqlDataReader = cmd.ExecuteReader()
        Try
            txtTitleToGrp.Text = ""
            reader.Read()
            txtTitleToGrp.Text = CStr(reader(0))
            txtToGrp.Text = CStr(reader(1))
        Catch
        End Try
        reader.Close()
    End Sub

    Private Function GetDataSet() As DataSet
        ' Each optional filter ends in " and" so it chains onto the GetMojodi condition that
        ' always closes the clause. For example, with an Anbar and only a from-group set this
        ' gives " WHERE KM_Anbar = @Anbar and K_Goroh >= @FromGrp and dbo.GetMojodi(KM_Code,
        ' KM_Anbar, @Date ) < KM_MinMoj ".
        Dim str As String = " WHERE " & _
                               IIf(cmbAnbar.Text = "", "", " KM_Anbar = @Anbar and") & _
                               IIf(txtFromGrp.Text = "", "", " K_Goroh >= @FromGrp and") & _
                                IIf(txtToGrp.Text = "", "", " K_Goroh <= @ToGrp and") & _
                               " dbo.GetMojodi(KM_Code, KM_Anbar, @Date ) <  KM_MinMoj "
        ' Rows are grouped per item, so Moj, MojKol and Sefaresh are sums over all the item's
        ' KalaM rows that pass the filter.
        Dim da As New SqlDataAdapter(" Select KM_Code as Code, K_Name as Name, K_Vahed as Vahed, K_Fani as Fani,  sum(dbo.GetMojodi(KM_Code, KM_Anbar, @Date )) as Moj, sum(KM_MinMoj) as MojKol,  sum(KM_Sefaresh) as Sefaresh  From Kala Inner Join KalaM On Kala.K_Code = KalaM.KM_Code ", DBYear)
        ' An incomplete masked date is sent to dbo.GetMojodi as the literal mask text.
        da.SelectCommand.Parameters.AddWithValue("@Date", CStr(IIf(InStr(txtDateFrom.Text, "_") = 0, txtDateFrom.Text, "____/__/__")))
        ' Each parameter is added only when its placeholder was put into the clause above. Codes
        ' are converted with CLng to match the numeric comparisons.
        If cmbAnbar.Text <> "" Then da.SelectCommand.Parameters.AddWithValue("@Anbar", CLng(cmbAnbar.Text))
        If txtFromGrp.Text <> "" Then da.SelectCommand.Parameters.AddWithValue("@FromGrp", CLng(txtFromGrp.Text))
        If txtToGrp.Text <> "" Then da.SelectCommand.Parameters.AddWithValue("@ToGrp", CLng(txtToGrp.Text))
        If str <> " WHERE " Then
            If str.Substring(Len(str) - 4, 4) = " and" Then
                str = str.Substring(0, Len(str) - 4)
            End If
            da.SelectCommand.CommandText &= str
        End If
        ' Sorts by KM_Code when rdbCode is checked, otherwise by K_Name.
        da.SelectCommand.CommandText += " Group by KM_Code, K_Name, K_Vahed, K_Fani Order By " & IIf(rdbCode.Checked, "KM_Code", "K_Name")

        Dim ds As New DataSet
        ' Fill puts the result in Tables(0), the only table OpenReport reads.
        da.Fill(ds)
        Return ds
    End Function

End Class
