' Builds a per-item summary of quantities and amounts from Factor1/Factor2 rows, filtered by an
' optional Anbar code, a K_Goroh range and an F_Date range. The result is shown in the grid and
' printed as a Crystal report. btnOK_Click runs the query into the shared table dt, fills in row
' numbers and averages, and sums the two totals. btnPrint_Click and OpenReport then pass dt, those
' totals and the filter captions to the report, so a query must run before printing. Dropdown
' popups and Leave handlers fill the code boxes and look up their names.
Imports System.Data.SqlClient
Imports الماس

Public Class misKalaFOC

    ''' <summary>
    ''' Shared by the grid (bound once in Load), the query code that refills it, and OpenReport,
    ''' which uses it as the report's data source.
    ''' </summary>
    Private dt As New DataTable

    Private WithEvents PopupMenuFGrp As dlgAccMenuCode
    Private WithEvents PopupMenuTGrp As dlgAccMenuCode
    Private WithEvents PopupAnbar As dlgAccMenuCode

    ''' <summary>
    ''' Totals of SumVarede and SumForosh over all rows of dt. They are reset on each query and sent
    ''' to the report as parameters.
    ''' </summary>
    Private sumKharid As Double
    Private sumForosh As Double
    ''' <summary>
    ''' Set while a report is loading and cleared by OpenReport on success or failure. While it is
    ''' set, btnPrint_Click exits, so a second print cannot start.
    ''' </summary>
    Private indxRpt As ToolStripItem
    Dim newThread As System.Threading.Thread

#Region "Form Events"

    Private Sub misKalaFOC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor = Cursors.WaitCursor
        WindowState = FormWindowState.Maximized
        grd.DataSource = dt
        grd.Tip = Tip
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Bound only to txtGrpFrom.KeyDown, so pressing F2 runs the query only from that box.
    ''' </summary>
    Private Sub misKalaFOC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtGrpFrom.KeyDown
        If e.KeyCode = Keys.F2 Then btnOK_Click(Nothing, Nothing)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim sqlTxt As String
        Dim AdpAnbarDate As SqlDataAdapter
        ' Each chosen filter ends with " and ", and the whole string starts with " and ".
        ' Substring(0, Len - 4) below cuts the last "and ". With no filters, " and " becomes " ".
        ' With only Anbar, it becomes " and  F_Anbar = @Anbar ". A date filter is applied unless
        ' the masked text starts with "_".
        sqlTxt = " and " & _
                        IIf(txtAnbar.Text <> "", " F_Anbar = @Anbar and ", "") + _
                        IIf(txtGrpFrom.Text <> "", " K_Goroh >= @GrpFrom and ", "") + _
                        IIf(txtGrpTo.Text <> "", " K_Goroh <= @GrpTo and ", "") & _
                        IIf(InStr(txtDateFrom.Text, "_") <> 1, " F_Date >= @DateFrom and ", "") & _
                        IIf(InStr(txtDateTo.Text, "_") <> 1, " F_Date <= @DateTo and ", "")
        ' Per item, NumVarede is the quantity for F_Kind 1 minus F_Kind 14, and NumForoosh is
        ' F_Kind 10 minus F_Kind 6. The Sum columns use FK_Num*FK_Mab instead. Radif, MidVarede
        ' and MidForosh come back as 0 and are filled in the loop below.
        AdpAnbarDate = New SqlDataAdapter("Select Distinct 0 As Radif, K_Code, K_Name, K_Vahed," & _
     "      Sum((Case F_Kind When 1 Then (FK_Num) Else 0 End) - (Case F_Kind When 14 Then (FK_Num) Else 0 End)) As NumVarede," & _
     "      Sum((Case F_Kind When 1 Then (FK_Num*FK_Mab) Else 0 End) - (Case F_Kind When 14 Then (FK_Num*FK_Mab) Else 0 End)) As SumVarede," & _
     "      Sum((Case F_Kind When 10 Then (FK_Num) Else 0 End) - (Case F_Kind When 6 Then (FK_Num) Else 0 End)) As NumForoosh," & _
     "      Sum((Case F_Kind When 10 Then (FK_Num * FK_Mab) Else 0 End) - (Case F_Kind When 6 Then (FK_Num * FK_Mab) Else 0 End)) As SumForosh," & _
     "      0 As MidVarede, 0 As MidForosh From Kala Join Factor2 On FK_Kala = K_Code Join Factor1 On F_Factor = FK_Factor " & _
                " Where F_Kind In (6, 10, 1, 14) " & sqlTxt.Substring(0, Len(sqlTxt) - 4) & " Group By K_Code, K_Name, K_Vahed", DBYear)
        ' All five parameters are always added, and those not named in the SQL are left unused.
        ' Val turns empty or non-numeric text into 0. Dates are passed as text.
        AdpAnbarDate.SelectCommand.Parameters.AddWithValue("@Anbar", Val(txtAnbar.Text))
        AdpAnbarDate.SelectCommand.Parameters.AddWithValue("@GrpFrom", Val(txtGrpFrom.Text))
        AdpAnbarDate.SelectCommand.Parameters.AddWithValue("@GrpTo", Val(txtGrpTo.Text))
        AdpAnbarDate.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
        AdpAnbarDate.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
        Try
            Cursor = Cursors.WaitCursor
            ' Timeout is 3600 seconds, which allows for long scans over a wide date range.
            AdpAnbarDate.SelectCommand.CommandTimeout = 3600
            ' Fill adds to existing rows, so clearing first keeps only the new result in the bound
            ' grid.
            dt.Clear()
            AdpAnbarDate.Fill(dt)
            Me.sumKharid = 0
            Me.sumForosh = 0
            Dim dataAdapter As New SqlDataAdapter("", DBYear)
            Dim currentRadif As Integer
            Dim currRow As DataRow

            Dim temdt As New DataTable

            currentRadif = 1
            For Each currRow In dt.Rows
                ' Rows are numbered from 1 in the order Fill returned them.
                currRow("Radif") = currentRadif
                currentRadif = currentRadif + 1

                ' Average = sum / count, with 0 when the count is NULL (its ToString is "") or 0.
                ' For example, SumVarede 500 with NumVarede 4 gives 125.
                currRow("MidVarede") = IIf(currRow("NumVarede").ToString = "" Or currRow("NumVarede").ToString = "0", _
                                            0, currRow("SumVarede") / currRow("NumVarede"))
                currRow("MidForosh") = IIf(currRow("NumForoosh").ToString = "" Or currRow("NumForoosh").ToString = "0", _
                                            0, currRow("SumForosh") / currRow("NumForoosh"))
                Me.sumKharid += currRow("SumVarede")
                Me.sumForosh += currRow("SumForosh")

            Next
            Cursor = Cursors.Default

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Cursor = Cursors.Default
        End Try
        ' Printing is allowed only when the last query left rows in dt.
        btnPrintEnabled = (dt.Rows.Count > 0)
    End Sub

#End Region

#Region "Tree View"

    Private Sub txtFromGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGrpFrom.DropDown
        ' Each dropdown creates a fresh dialog tied to the sending box. Its choice is read in the
        ' matching Closed handler, which then disposes it.
        PopupMenuFGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.GorohKala, "", 2, sender)
    End Sub

    Private Sub txtTOGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGrpTo.DropDown
        PopupMenuTGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.GorohKala, "", 8, sender)
    End Sub

    Private Sub txtAnbar_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnbar.DropDown
        PopupAnbar = New dlgAccMenuCode(dlgAccMenuCode.BankName.Anbar, "", 2, sender)
    End Sub

    ''' <summary>
    ''' A choice is applied only if the dialog returned a code. Calling the Leave handler then
    ''' rereads the name and code from GorohK.
    ''' </summary>
    Private Sub PopupMenuFGrp_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFGrp.Closed
        If PopupMenuFGrp.returnCode <> "" Then
            txtGrpFrom.Text = PopupMenuFGrp.returnCode
            txtGrpNameFrom.Text = PopupMenuFGrp.returnTitle
            txtGrpFrom_Leave(Nothing, Nothing)
        End If
        PopupMenuFGrp.Dispose()
    End Sub

    Private Sub PopupMenuTGrp_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuTGrp.Closed
        If PopupMenuTGrp.returnCode <> "" Then
            txtGrpTo.Text = PopupMenuTGrp.returnCode
            txtGrpNameTo.Text = PopupMenuTGrp.returnTitle
            txtGrpTo_Leave(Nothing, Nothing)
        End If
        PopupMenuTGrp.Dispose()
    End Sub

    Private Sub PopupAnbar_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupAnbar.Closed
        If PopupAnbar.returnCode <> "" Then
            txtAnbar.Text = PopupAnbar.returnCode
            txtAnbarName.Text = PopupAnbar.returnTitle
        End If
        PopupAnbar.Dispose()
    End Sub

    ''' <summary>
    ''' Looks up the group by numeric code. If no row matches, Read returns False and dr(0) throws;
    ''' the empty Catch leaves the name blank and the typed code as is. On a match, the code box is
    ''' rewritten with the stored code.
    ''' </summary>
    Private Sub txtGrpFrom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGrpFrom.Leave
        If txtGrpFrom.Text = "" Then
            txtGrpNameFrom.Text = ""
        Else
            Dim cmd As New SqlCommand("Select GK_Name ,GK_Code From GorohK Where GK_Code = @Code", DBYear)
            cmd.Parameters.AddWithValue("@Code", Val(txtGrpFrom.Text))
            Dim dr As SqlDataReader = cmd.ExecuteReader
            Try
                txtGrpNameFrom.Text = ""
                dr.Read()
                txtGrpNameFrom.Text = dr(0)
                txtGrpFrom.Text = dr(1)
            Catch
            End Try
            dr.Close()
        End If
    End Sub

    Private Sub txtGrpTo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGrpTo.Leave
        If txtGrpTo.Text = "" Then
            txtGrpNameTo.Text = ""
        Else
            Dim cmd As New SqlCommand("Select GK_Name ,GK_Code From GorohK Where GK_Code = @Code", DBYear)
            cmd.Parameters.AddWithValue("@Code", Val(txtGrpTo.Text))
            Dim dr As SqlDataReader = cmd.ExecuteReader
            Try
                txtGrpNameTo.Text = ""
                dr.Read()
                txtGrpNameTo.Text = dr(0)
                txtGrpTo.Text = dr(1)
            Catch
            End Try
            dr.Close()
        End If
    End Sub

    ''' <summary>
    ''' Unlike the group lookups, an unknown Anbar code clears both the code and the name, so the
    ''' query runs without that filter.
    ''' </summary>
    Private Sub txtAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnbar.Leave
        If txtAnbar.Text = "" Then
            txtAnbarName.Text = ""
        Else
            Dim cmd As New SqlCommand("Select A_Code, A_Name From Anbar Where A_Code = @Code", DBYear)
            cmd.Parameters.AddWithValue("@Code", Val(txtAnbar.Text))
            Dim dr As SqlDataReader = cmd.ExecuteReader
            Try
                dr.Read()
                txtAnbarName.Text = dr(1)
                txtAnbar.Text = dr(0)
            Catch
                txtAnbar.Text = ""
                txtAnbarName.Text = ""
            End Try
            dr.Close()
        End If
    End Sub

#End Region

#Region "Functions"

    ''' <summary>
    ''' Prefills the Anbar boxes only when exactly one Anbar row has A_Flag = 1. Any error is
    ''' ignored and the boxes stay unchanged.
    ''' </summary>
    Private Sub CheckForAnbarCount()
        Dim dataAdapter As New SqlDataAdapter("SELECT A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", DBYear)
        Dim dataSet As New DataSet
        Try
            dataAdapter.Fill(dataSet)
            If dataSet.Tables(0).Rows.Count = 1 Then
                txtAnbar.Text = CStr(dataSet.Tables(0).Rows(0)(0))
                txtAnbarName.Text = CStr(dataSet.Tables(0).Rows(0)(1))
            End If
        Catch
        End Try
    End Sub

#End Region

#Region "Report"

    ''' <summary>
    ''' Checks run in order: no data, a report already loading, then the user's U_List right.
    ''' </summary>
    Public Overrides Sub btnPrint_Click()

        If Not btnPrintEnabled Then Exit Sub
        If indxRpt IsNot Nothing Then Exit Sub

        If Not sysAccess.U_List Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Information)
            Exit Sub
        End If

        ' The item returned here stays in indxRpt until EndLoadReport is called in OpenReport.
        indxRpt = frmMain.StartLoadReport("آمار خرید و فروش")
        OpenReport()
    End Sub

    Sub OpenReport()
        Try
            Dim rptDoc As New rptMisKalaFOC
            ' A single discrete value object is reused: its Value is set and added before each
            ' ApplyCurrentValues call.
            Dim rptCPV As New CrystalDecisions.Shared.ParameterValues
            Dim rptPV As New CrystalDecisions.Shared.ParameterDiscreteValue

            ' The report reads the same dt rows shown in the grid, including the computed Radif
            ' and average columns.
            rptDoc.Database.Tables(0).SetDataSource(dt)

            rptPV.Value = KindVahed.K_Float
            rptCPV.Add(rptPV)
            rptDoc.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(rptCPV)

            ' Uses the same rule as the query: a masked date starting with "_" counts as empty and
            ' prints blank.
            rptPV.Value = IIf(InStr(txtDateFrom.Text, "_") = 1, "", txtDateFrom.Text)
            rptCPV.Add(rptPV)
            rptDoc.DataDefinition.ParameterFields("pvDateFrom").ApplyCurrentValues(rptCPV)

            rptPV.Value = IIf(InStr(txtDateTo.Text, "_") = 1, "", txtDateTo.Text)
            rptCPV.Add(rptPV)
            rptDoc.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(rptCPV)

            ' Group limits print as "code / name", or blank when no limit was set.
            rptPV.Value = IIf(txtGrpFrom.Text = "", "", txtGrpFrom.Text & " / " & txtGrpNameFrom.Text)
            rptCPV.Add(rptPV)
            rptDoc.DataDefinition.ParameterFields("pvFrom").ApplyCurrentValues(rptCPV)

            rptPV.Value = IIf(txtGrpTo.Text = "", "", txtGrpTo.Text & " / " & txtGrpNameTo.Text)
            rptCPV.Add(rptPV)
            rptDoc.DataDefinition.ParameterFields("pvTo").ApplyCurrentValues(rptCPV)

            rptPV.Value = Me.sumKharid
            rptCPV.Add(rptPV)
            rptDoc.DataDefinition.ParameterFields("SumKharid").ApplyCurrentValues(rptCPV)

            rptPV.Value = Me.sumForosh
            rptCPV.Add(rptPV)
            rptDoc.DataDefinition.ParameterFields("SumForosh").ApplyCurrentValues(rptCPV)

            rptPV.Value = KindVahed.K_RGHM
            rptCPV.Add(rptPV)
            rptDoc.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(rptCPV)

            ' With no Anbar filter, a fixed caption is printed instead of "code / name".
            rptPV.Value = IIf(txtAnbar.Text = "", "همه انبارها", txtAnbar.Text & " / " & txtAnbarName.Text)
            rptCPV.Add(rptPV)
            rptDoc.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(rptCPV)

            ' The company name appears only when the PM_Title flag in Prn_Msg.rowCbn is true.
            rptPV.Value = IIf(CBool(Prn_Msg.rowCbn("PM_Title")), sysLogin.CompanyName, "")
            rptCPV.Add(rptPV)
            rptDoc.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(rptCPV)

            ''' (Balanevis ) پیام بالای صفحه ''''
            If CBool(Prn_Msg.rowCbn("PM_up_Yes")) Then
                rptPV.Value = Prn_Msg.rowCbn("PM_up_txt")
            Else
                ' A single space is sent when the header message is turned off.
                rptPV.Value = " "
            End If
            rptCPV.Add(rptPV)
            rptDoc.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(rptCPV)

            ''' (Zirnevis ) پیام زیرین صفحه ''''
            If CBool(Prn_Msg.rowCbn("PM_dn_Yes")) Then
                rptPV.Value = Prn_Msg.rowCbn("PM_dn_txt")
            Else
                rptPV.Value = " "
            End If
            rptCPV.Add(rptPV)
            rptDoc.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(rptCPV)

            Dim rptFrm As New sysViewReport("")
            rptFrm.CrView.ReportSource = rptDoc
            rptFrm.Text = Text
            ' Ends the loading indicator and clears indxRpt before showing the viewer, so a later
            ' print is not blocked.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            rptFrm.Show()

            rptFrm = Nothing
        Catch ex As Exception
            ' The failure path also clears indxRpt, so an error in building the report does not
            ' block further printing.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        newThread = Nothing
    End Sub

#End Region

End Class
