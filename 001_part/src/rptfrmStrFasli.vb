' Builds a per-customer report of Factor1 invoice totals, filtered by this form's criteria, and
' shows it in a Crystal Reports viewer. The report button checks permission, registers a loading
' entry with frmMain and calls OpenReport. OpenReport runs the SQL from GetCommandText with
' parameters read from the same controls, zeroes empty sums, passes header values to the report
' and opens sysViewReport. The indxRpt field is the shared busy marker: it is set before
' OpenReport runs and cleared on each path out of it. Code boxes are filled from dlgAccMenuCode
' pickers (DropDown opens one, Closed copies the choice back) or by typing, where Leave handlers
' look the code up and fill its title box.
Imports Class_Library
Imports الماس
Public Class rptfrmStrFasli

    ''' <summary>
    ''' Each picker is declared WithEvents so that its Closed handler below can copy the choice
    ''' back. Every DropDown replaces the field with a new dialog.
    ''' </summary>
    Private WithEvents PopupMenuFGrpP As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuTGrpP As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuFPrsn As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuTPrsn As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuAnbar As الماس.dlgAccMenuCode
    Private WithEvents PopupMenuMrkz As الماس.dlgAccMenuCode

    ''' <summary>
    ''' Holds the loading entry returned by frmMain.StartLoadReport. While it is not Nothing, a
    ''' report is being built and further clicks are ignored. Every exit path of OpenReport passes
    ''' it to EndLoadReport and clears it.
    ''' </summary>
    Dim indxRpt As ToolStripItem
    Dim newThread As System.Threading.Thread

    Private Sub rptfrmFasli_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckForAnbarCount()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        ' A second click while the previous report is still loading returns at once.
        If Not indxRpt Is Nothing Then Exit Sub
        If Not sysAccess.U_List Then
            MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", 0)
            Exit Sub
        End If
        ' The entry is created before OpenReport runs, so OpenReport can end it on success, on an
        ' empty result or on error.
        indxRpt = frmMain.StartLoadReport("گزارش فصلی")

        OpenReport()
    End Sub

    Function GetCommandText() As String
        Dim strCond As String
        ' A date counts as unset unless fully typed (no "_" in its mask text). A partly typed
        ' date adds no condition.
        strCond = IIf(cmbAnbar.Text <> "", " and F_Anbar = @Anbar", "") & _
                      IIf(cmbMrkz.Text <> "", " and F_Mrkaz = @Mrkz", "") & _
                      IIf(InStr(txtDateFrom.Text, "_") = 0, " and F_Date >= @DateFrom", "") & _
                      IIf(InStr(txtDateTo.Text, "_") = 0, " and F_Date <= @DateTo", "")

        ' strCond is appended to both sum subqueries and to the IN subquery, so the warehouse,
        ' center and date filters decide which customers appear as well as their totals. The group
        ' and code ranges restrict only the outer Moshtari query. With rdbForosh checked, Mab sums
        ' F_Kind 10, MabMrjo sums kind 6, and customers qualify through kind 6 or 10. Otherwise
        ' the kinds are 1, 14, and 1 or 14.
        GetCommandText = " Select  M_Code, M_Name, M_Ostan + ' ' + M_City + ' ' + M_Address " & _
            " + '-تلفن:' + STR(M_Tel1) + '-کدملی:' + STR(M_Meli) AS M_Address, M_Economy, " & _
            "   (Select Sum(F_Mab) From Factor1      " & _
            "  Where F_Kind = " & IIf(rdbForosh.Checked, "10", "1") & " and F_Moshtari = M_Code" & strCond & ") As Mab," & _
            "   (Select Sum(F_Mab) From Factor1 " & _
            "       Where F_Kind = " & IIf(rdbForosh.Checked, "6", "14") & " and F_Moshtari = M_Code" & strCond & ") As MabMrjo " & _
            " From Moshtari " & _
            " Where M_Code In (Select Distinct F_Moshtari From Factor1 Where F_Kind In (" & IIf(rdbForosh.Checked, "6, 10", "1, 14") & ")" & strCond & " )" & _
                      IIf(txtFromGrp.Text <> "", " and M_Goroh >= @FromGrp", "") & _
                      IIf(txtToGrp.Text <> "", " and M_Goroh <= @ToGrp", "") & _
                      IIf(txtFromPrsn.Text <> "", " and M_Code >= @FromPrsn", "") & _
                      IIf(txtToPrsn.Text <> "", " and M_Code <= @ToPrsn", "") & _
                      " Order By M_Code"

    End Function

    Private Sub OpenReport()
        Try

            ' All eight parameters are bound as text, including those whose condition
            ' GetCommandText left out.
            Dim sqlDA As New System.Data.SqlClient.SqlDataAdapter(GetCommandText, DBYear)
            With sqlDA.SelectCommand.Parameters
                .AddWithValue("@Anbar", cmbAnbar.Text)
                .AddWithValue("@Mrkz", cmbMrkz.Text)
                .AddWithValue("@DateFrom", txtDateFrom.Text)
                .AddWithValue("@DateTo", txtDateTo.Text)
                .AddWithValue("@FromGrp", txtFromGrp.Text)
                .AddWithValue("@ToGrp", txtToGrp.Text)
                .AddWithValue("@FromPrsn", txtFromPrsn.Text)
                .AddWithValue("@ToPrsn", txtToPrsn.Text)
            End With
            Dim sqlDT As New DataTable("tbl")
            ' The timeout is raised to 600 seconds, well above the ADO.NET default of 30.
            sqlDA.SelectCommand.CommandTimeout = 600
            sqlDA.Fill(sqlDT)
            ' A Sum over no matching rows gives NULL. A customer with only kind-10 rows therefore
            ' gets an empty MabMrjo, and these cells become 0 so the report works with numbers
            ' rather than blanks.
            For Each sqlrw As DataRow In sqlDT.Rows
                If sqlrw("Mab").ToString = "" Then sqlrw("Mab") = 0
                If sqlrw("MabMrjo").ToString = "" Then sqlrw("MabMrjo") = 0
            Next

            ' On an empty result, the loading entry is ended and indxRpt is cleared before Exit
            ' Sub, so the report button works again.
            If sqlDT.Rows.Count = 0 Then
                MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", 2)
                frmMain.EndLoadReport(indxRpt)

                newThread = Nothing
                indxRpt = Nothing

                Exit Sub
            End If

            Dim params As New CrystalDecisions.Shared.ParameterValues
            Dim discrete As New CrystalDecisions.Shared.ParameterDiscreteValue
            Dim report As New rptStrFasli

            ' The report takes its single table from the DataTable filled above rather than from
            ' its own connection.
            report.Database.Tables(0).SetDataSource(sqlDT)

            ' The parameter names below must match those defined in rptStrFasli. If a name lookup
            ' fails, the Catch block shows the error.
            discrete.Value = الماس.clsGeneralModule.KindVahed.K_Float
            params.Add(discrete)
            report.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(params)

            ' A partly typed date is passed to the report as "", just as the query left it out, so
            ' the report parameter matches the applied filter.
            discrete.Value = IIf(InStr(txtDateFrom.Text, "_") <> 0, "", txtDateFrom.Text)
            params.Add(discrete)
            report.DataDefinition.ParameterFields("pvDateFrom").ApplyCurrentValues(params)

            discrete.Value = IIf(InStr(txtDateTo.Text, "_") <> 0, "", txtDateTo.Text)
            params.Add(discrete)
            report.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(params)

            ' Kind is 10 when rdbForosh is checked and 1 otherwise, the same kind that was summed
            ' into Mab.
            discrete.Value = IIf(rdbForosh.Checked, 10, 1)
            params.Add(discrete)
            report.DataDefinition.ParameterFields("Kind").ApplyCurrentValues(params)

            ' The company name is sent only when the PM_Title column of Prn_Msg.rowStr is true;
            ' otherwise a single space is sent.
            discrete.Value = IIf(الماس.clsGeneralModule.Prn_Msg.rowStr("PM_Title"), الماس.clsGeneralModule.sysLogin.CompanyName, " ")
            params.Add(discrete)
            report.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(params)

            Dim newReportView As New sysViewReport("")
            newReportView.CrView.ReportSource = report

            newReportView.Text = Me.Text

            ' The loading entry is ended and cleared once the viewer has its report and caption,
            ' just before the viewer is shown.
            frmMain.EndLoadReport(indxRpt)

            indxRpt = Nothing

            newReportView.Show()
            newReportView = Nothing
        Catch er As Exception
            Me.UseWaitCursor = False
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing

            MsgBox(er.Message, MsgBoxStyle.Critical, "General Error")
        Finally
        End Try
        newThread = Nothing
    End Sub

    ''' <summary>
    ''' Each DropDown handler opens a picker over the matching list (customer group, customer,
    ''' warehouse or center). The picker's Closed event then fills the box.
    ''' </summary>
    Private Sub txtFromGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.DropDown
        PopupMenuFGrpP = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.GorohM, "", 2, sender)
    End Sub
    Private Sub txtTOGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.DropDown
        PopupMenuTGrpP = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.GorohM, "", 8, sender)
    End Sub
    Private Sub txtFromPrsn_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromPrsn.DropDown
        PopupMenuFPrsn = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.Moshtari, "", 2, txtFromPrsn)
    End Sub
    Private Sub txtToPrsn_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToPrsn.DropDown
        PopupMenuTPrsn = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.Moshtari, "", 2, txtToPrsn)
    End Sub
    Private Sub cmbAnbar_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        PopupMenuAnbar = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.Anbar, "", 2, cmbAnbar)
    End Sub
    Private Sub txtMrkz_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMrkz.DropDown
        PopupMenuMrkz = New الماس.dlgAccMenuCode(الماس.dlgAccMenuCode.BankName.Markaz, "", 2, cmbMrkz)
    End Sub

    ''' <summary>
    ''' An empty returnCode means nothing was picked, so both boxes keep their current text. The
    ''' dialog is disposed either way.
    ''' </summary>
    Private Sub PopupMenuFGrpP_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFGrpP.Closed
        If PopupMenuFGrpP.returnCode <> "" Then

            txtFromGrp.Text = PopupMenuFGrpP.returnCode
            txtTitleFromGrp.Text = PopupMenuFGrpP.returnTitle
        End If
        PopupMenuFGrpP.Dispose()
    End Sub
    Private Sub PopupMenuTGrpP_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuTGrpP.Closed
        If PopupMenuTGrpP.returnCode <> "" Then

            txtToGrp.Text = PopupMenuTGrpP.returnCode
            txtTitleToGrp.Text = PopupMenuTGrpP.returnTitle
        End If
        PopupMenuTGrpP.Dispose()
    End Sub
    Private Sub PopupMenuFPrsn_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFPrsn.Closed
        If PopupMenuFPrsn.returnCode <> "" Then

            txtFromPrsn.Text = PopupMenuFPrsn.returnCode
            txtTitleFromPrsn.Text = PopupMenuFPrsn.returnTitle
        End If
        PopupMenuFPrsn.Dispose()
    End Sub
    Private Sub PopupMenuTPrsn_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuTPrsn.Closed
        If PopupMenuTPrsn.returnCode <> "" Then

            txtToPrsn.Text = PopupMenuTPrsn.returnCode
            txtTitleToPrsn.Text = PopupMenuTPrsn.returnTitle
        End If
        PopupMenuTPrsn.Dispose()
    End Sub
    Private Sub PopupMenuAnbar_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuAnbar.Closed
        If PopupMenuAnbar.returnCode <> "" Then

            cmbAnbar.Text = PopupMenuAnbar.returnCode
            txtTitleAnbar.Text = PopupMenuAnbar.returnTitle
        End If
        PopupMenuAnbar.Dispose()

    End Sub
    Private Sub PopupMenuMrkz_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuMrkz.Closed
        If PopupMenuMrkz.returnCode <> "" Then

            cmbMrkz.Text = PopupMenuMrkz.returnCode
            txtTitleMrkz.Text = PopupMenuMrkz.returnTitle
        End If
        PopupMenuMrkz.Dispose()
    End Sub

    ''' <summary>
    ''' Each Leave handler checks a typed code. An empty box clears its title; otherwise the row is
    ''' looked up, the title is filled and the code is replaced by the value stored in the table.
    ''' </summary>
    Private Sub txtFromGrp_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFromGrp.Leave
        If txtFromGrp.Text = "" Then
            txtTitleFromGrp.Text = ""
        Else
            Dim sqlCMD As New SqlClient.SqlCommand("Select GM_Name ,GM_Code From GorohM Where GM_Code = @Code", DBYear)
            sqlCMD.Parameters.AddWithValue("@Code", txtFromGrp.Text)
            Dim sdr As SqlClient.SqlDataReader = sqlCMD.ExecuteReader

            Try
                ' The title is cleared first. When no row matches, Read returns False and Item
                ' throws, so the empty Catch leaves the title blank.
                txtTitleFromGrp.Text = ""
                sdr.Read()
                txtTitleFromGrp.Text = sdr.Item(0)
                txtFromGrp.Text = sdr.Item(1)
            Catch
            End Try
            sdr.Close()
        End If
    End Sub
    Private Sub txtToGrp_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtToGrp.Leave
        If txtToGrp.Text = "" Then
            txtTitleToGrp.Text = ""
        Else
            Dim sqlCMD As New SqlClient.SqlCommand("Select GM_Name ,GM_Code From GorohM Where GM_Code = @Code", DBYear)
            sqlCMD.Parameters.AddWithValue("@Code", txtToGrp.Text)
            Dim sdr As SqlClient.SqlDataReader = sqlCMD.ExecuteReader

            Try
                txtTitleToGrp.Text = ""
                sdr.Read()
                txtTitleToGrp.Text = sdr.Item(0)
                txtToGrp.Text = sdr.Item(1)
            Catch
            End Try
            sdr.Close()
        End If
    End Sub

    ''' <summary>
    ''' Runs the same lookup against Moshtari for the lower customer code. As with the group boxes,
    ''' an unknown code leaves the typed text and a blank title.
    ''' </summary>
    Private Sub txtFromPrsn_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFromPrsn.Leave
        If txtFromPrsn.Text = "" Then
            txtTitleFromPrsn.Text = ""
        Else
            Dim sqlCMD As New SqlClient.SqlCommand("Select M_Name ,M_Code From Moshtari Where M_Code = @Code", DBYear)
            sqlCMD.Parameters.AddWithValue("@Code", txtFromPrsn.Text)
            Dim sdr As SqlClient.SqlDataReader = sqlCMD.ExecuteReader

            Try
                txtTitleFromPrsn.Text = ""
                sdr.Read()
                txtTitleFromPrsn.Text = sdr.Item(0)
                txtFromPrsn.Text = sdr.Item(1)
            Catch
            End Try
            sdr.Close()
        End If

    End Sub
    Private Sub txtToPrsn_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtToPrsn.Leave
        If txtToPrsn.Text = "" Then
            txtTitleToPrsn.Text = ""
        Else
            Dim sqlCMD As New SqlClient.SqlCommand("Select M_Name ,M_Code From Moshtari Where M_Code = @Code", DBYear)
            sqlCMD.Parameters.AddWithValue("@Code", txtToPrsn.Text)
            Dim sdr As SqlClient.SqlDataReader = sqlCMD.ExecuteReader

            Try
                txtTitleToPrsn.Text = ""
                sdr.Read()
                txtTitleToPrsn.Text = sdr.Item(0)
                txtToPrsn.Text = sdr.Item(1)
            Catch
            End Try
            sdr.Close()
        End If


    End Sub

    ''' <summary>
    ''' The columns come back as code then name, the reverse of the group and customer lookups, so
    ''' the indexes are swapped. The title is cleared in the Catch block instead of before Read.
    ''' </summary>
    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        If cmbAnbar.Text = "" Then
            txtTitleAnbar.Text = ""
        Else

            Dim sqlCMD As New SqlClient.SqlCommand("Select A_Code, A_Name From Anbar Where A_Code = @Code", DBYear)
            sqlCMD.Parameters.AddWithValue("@Code", cmbAnbar.Text)
            Dim sdr As SqlClient.SqlDataReader = sqlCMD.ExecuteReader

            Try
                sdr.Read()
                txtTitleAnbar.Text = sdr.Item(1)
                cmbAnbar.Text = sdr.Item(0)
            Catch
                txtTitleAnbar.Text = ""
            End Try


            sdr.Close()
        End If
    End Sub

    Private Sub cmbMarkaz_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMrkz.Leave
        If cmbMrkz.Text = "" Then
            txtTitleMrkz.Text = ""
        Else

            ' Centers are read through DBBase, not DBYear, which the other lookups here use.
            Dim sqlCMD As New SqlClient.SqlCommand("SELECT Z_Code, Z_Name FROM Markaz WHERE Z_Code =  @Code", DBBase)
            sqlCMD.Parameters.AddWithValue("@Code", cmbMrkz.Text)
            Dim sdr As SqlClient.SqlDataReader = sqlCMD.ExecuteReader

            Try
                txtTitleMrkz.Text = ""
                sdr.Read()
                cmbMrkz.Text = sdr.Item(0)
                txtTitleMrkz.Text = sdr.Item(1)

            Catch
            End Try

            sdr.Close()

        End If

    End Sub

    ''' <summary>
    ''' Preselects the warehouse only when exactly one row has A_Flag = 1. With none or several, the
    ''' box stays empty. Any query error is ignored, so the form still opens.
    ''' </summary>
    Private Sub CheckForAnbarCount()
        Dim sqlDA As New SqlClient.SqlDataAdapter("SELECT A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", DBYear)
        Dim sqlDS As New DataSet

        Try
            sqlDA.Fill(sqlDS)

            If sqlDS.Tables(0).Rows.Count = 1 Then
                cmbAnbar.Text = sqlDS.Tables(0).Rows(0).Item(0)
                txtTitleAnbar.Text = sqlDS.Tables(0).Rows(0).Item(1)
            End If

        Catch

        End Try

    End Sub

    Private Sub txtFromGrp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFromGrp.Load

    End Sub
End Class
