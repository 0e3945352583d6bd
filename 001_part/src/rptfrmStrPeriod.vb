' Builds and shows a report of per-item quantities and amounts (K_Code rows from Kala) for one
' cmbAnbar code, an optional cmbMarkaz code, an optional K_Goroh range and the @DateTo text.
' btnOK_Click checks access and inputs, then assembles one SQL batch into the shared command
' field. The batch fills a #tmpPeriod temp table and selects from it. btnOK_Click then calls
' frmMain.StartLoadReport, and OpenReport runs the batch, binds the Crystal parameter fields and
' opens sysViewReport. The remaining handlers open dlgAccMenuCode pickers, copy the chosen code
' and title back, and look up typed codes on Leave.
Imports الماس
Public Class rptfrmStrPeriod
    ''' <summary>
    ''' Each picker is declared WithEvents so its Closed event reaches the handler below. A new
    ''' instance is created on every dropdown and disposed in that handler.
    ''' </summary>
    Private WithEvents PopupMenuFGrp As dlgAccMenuCode
    Private WithEvents PopupMenuTGrp As dlgAccMenuCode
    Private WithEvents PopupMenu As dlgAccMenuCode
    Private WithEvents PopupMenuKala As dlgAccMenuCode
    Private WithEvents PopupMenuMarkaz As dlgAccMenuCode
    ''' <summary>
    ''' Item returned by StartLoadReport in btnOK_Click and handed back to EndLoadReport in
    ''' OpenReport. It is set to Nothing after each end call so the Finally block does not end it a
    ''' second time.
    ''' </summary>
    Dim indxRpt As ToolStripItem
    Dim newThread As Threading.Thread
    ''' <summary>
    ''' SQL batch text filled by btnOK_Click and run by OpenReport, so it must be built before
    ''' OpenReport is called.
    ''' </summary>
    Dim command As String

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        If sysAccess.U_List = False Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید")
            Exit Sub
        End If
        If cmbAnbar.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".عنوان انبار را وارد نمایید")
            cmbAnbar.Focus()
            Exit Sub
        End If

        ' A local temp table lives as long as the DBYear session, so a table left by an earlier
        ' run would make the Create table below fail. When no table exists, the drop error is
        ' swallowed by the empty Catch.
        Try
            Dim com As New SqlClient.SqlDataAdapter("drop table #tmpPeriod", DBYear)
            Dim ds As New DataSet()
            com.Fill(ds)
        Catch
        End Try

        Dim intMarkaz As Integer = 0
        ' An empty cmbMarkaz leaves intMarkaz at 0, and that 0 is passed unchanged to the Get*
        ' functions below.
        If cmbMarkaz.Text <> "" AndAlso Not Integer.TryParse(cmbMarkaz.Text, intMarkaz) Then
            Class_Library.MessageBox.ShowMessage(".کد مرکز معتبر نمی باشد")
            cmbMarkaz.Focus()
            Exit Sub
        End If
        Dim intAnbar As Integer = 0
        ' cmbAnbar was already required non-empty above; here it must also parse, and a code of 0
        ' is accepted and changes the filters below.
        If Not Integer.TryParse(cmbAnbar.Text, intAnbar) Then
            Class_Library.MessageBox.ShowMessage(".کد انبار معتبر نمی باشد")
            cmbAnbar.Focus()
            Exit Sub
        End If

        command = " Create table #tmpPeriod (Code int, Anbar int, Name nvarchar(60),NumMoj Float, MabMoj Float,NumV Float,MabV Float,NumS Float,MabS Float,NumAvg Float,MabAvg Float)"
        command += " Insert Into #tmpPeriod Select K_Code As Code, " & intAnbar & " AS Anbar, K_Name As Name, "
        ' When intAnbar is 0 the KM_Anbar condition is left out, so NumMoj sums KM_Moj over every
        ' KM_Anbar row of the item. For example, code 3 appends "and KM_Anbar = 3".
        command += "(Select round(Sum(KM_Moj),2) From KalaM Where KM_Code = K_Code " & IIf(intAnbar = 0, "", "and KM_Anbar = " & intAnbar)
        command += ") As NumMoj, "
        ' MabMoj is the sum of quantity times KM_Arzesh and, unlike NumMoj, is not rounded.
        command += "(Select Sum(KM_Moj * KM_Arzesh) From KalaM Where KM_Code = K_Code " & IIf(intAnbar = 0, "", "and KM_Anbar = " & intAnbar)
        command += ")As MabMoj, "

        ' The in and out figures come from scalar functions given K_Code, intAnbar, @DateTo and
        ' intMarkaz. Only the Num columns are rounded to 2 places.
        command += " round([dbo].[GetVaredeNum](K_Code," & intAnbar & ",@DateTo, " & intMarkaz & "),2) AS NumV, "
        command += "[dbo].[GetVaredeMab](K_Code," & intAnbar & ",@DateTo, " & intMarkaz & ") AS MabV, "

        command += " round([dbo].[GetSadereNum](K_Code," & intAnbar & ",@DateTo, " & intMarkaz & "),2) AS NumS, "
        command += "[dbo].[GetSadereMab](K_Code," & intAnbar & ",@DateTo, " & intMarkaz & ") AS MabS, "

        ' For GetMojodi and AvgVazni an intAnbar of 0 is sent as -1 instead. Group By KM_Code
        ' keeps the subquery to one row per item. An item with no matching KalaM row gets NULL
        ' here.
        command += " (Select round([dbo].[GetMojodi](K_Code," & IIf(intAnbar = 0, -1, intAnbar) & ",@DateTo),2) From KAlAM Where KM_Code = K_Code " & IIf(intAnbar = 0, "", " and KM_Anbar = " & intAnbar) & " Group By KM_Code ) As NumAvg, "

        command += "(Select [dbo].[AvgVazni](K_Code," & IIf(intAnbar = 0, -1, intAnbar) & ",@DateTo) From KALAM Where KM_Code = K_Code " & IIf(intAnbar = 0, "", " and KM_Anbar = " & intAnbar) & " Group By KM_Code) As MabAvg "

        ' cmbAnbar.Text cannot be empty at this point, so the left outer join is always added, and
        ' its condition uses intAnbar even when that is 0.
        command += "From Kala " & IIf(cmbAnbar.Text = "", "", " left outer Join KalaM On K_Code = KM_Code and KM_Anbar = " & intAnbar) & " Where "
        command += IIf(txtFromGrp.Text = "", "", "K_Goroh >= @FromGrp and   ")
        command += IIf(txtToGrp.Text = "", "", "K_Goroh <= @ToGrp and   ")
        command += IIf(cmbAnbar.Text = "", "", "( KM_Anbar = " & intAnbar & " or KM_Anbar is null) and   ")

        command = command.Substring(0, command.Length - 6)
        ' The join can give several KalaM rows per item, and grouping by K_Code, K_Name collapses
        ' them to one inserted row each.
        command += " Group By K_Code, K_Name Order By K_Code"
        ' Rows whose eight values are all 0 are dropped. If any column is NULL and the others are
        ' 0, the AND is unknown and so is its Not, so that row is dropped too. A row with any
        ' non-zero value stays.
        command += " select * from #tmpPeriod " & _
        " Where " & _
        " Not (NumMoj = 0 And MabMoj = 0 And NumV = 0 And MabV = 0 And NumS = 0 And MabS = 0 And NumAvg = 0 And MabAvg = 0)" & _
        " order by Code "


        ' Marks the report as loading before the query runs; every path through OpenReport ends
        ' it.
        indxRpt = frmMain.StartLoadReport("گردش كالا")

        OpenReport()

    End Sub

    Private Sub OpenReport()

        Try


            Dim com As New SqlClient.SqlDataAdapter(command, DBYear)
            Dim ds As New DataSet()
            ' The timeout is in seconds, leaving room for the per-item function calls.
            com.SelectCommand.CommandTimeout = 10000
            com.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
            ' Val turns empty text into 0. The group parameters only take effect when their
            ' conditions were added above.
            com.SelectCommand.Parameters.AddWithValue("@FromGrp", Val(txtFromGrp.Text))
            com.SelectCommand.Parameters.AddWithValue("@ToGrp", Val(txtToGrp.Text))
            com.Fill(ds)

            ' The Create and Insert statements return no result set, so Tables(0) holds the rows
            ' of the final select.
            If ds.Tables(0).Rows.Count = 0 Then
                Class_Library.MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
                ' Exit Try skips the report but still runs Finally, which ends the loading item.
                Exit Try
            End If

            ' One crParam and one crParams serve every field: Value is overwritten, crParam is
            ' added again, and the collection is applied to the named field.
            Dim crParams As New CrystalDecisions.Shared.ParameterValues()
            Dim crParam As New CrystalDecisions.Shared.ParameterDiscreteValue()

            Dim rpt As New rptStrPeriod
            rpt.Database.Tables(0).SetDataSource(ds.Tables(0))

            ' A date text whose first character is "_" is sent as an empty string.
            crParam.Value = IIf(InStr(txtDateTo.Text, "_") = 1, "", txtDateTo.Text)
            crParams.Add(crParam)
            rpt.DataDefinition.ParameterFields("pvDateTo").ApplyCurrentValues(crParams)

            ' The label is shown as "code / title" from cmbAnbar and txtAnbar.
            crParam.Value = IIf(cmbAnbar.Text = "", "همه انبارها", cmbAnbar.Text & " / " & txtAnbar.Text)
            crParams.Add(crParam)
            rpt.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(crParams)

            crParam.Value = KindVahed.K_RGHM
            crParams.Add(crParam)
            rpt.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(crParams)
            crParam.Value = KindVahed.K_Float
            crParams.Add(crParam)
            rpt.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(crParams)

            crParam.Value = IIf(txtFromGrp.Text = "", "", txtFromGrp.Text & " / " & txtTitleFromGrp.Text)
            crParams.Add(crParam)
            rpt.DataDefinition.ParameterFields("pvFrom").ApplyCurrentValues(crParams)

            crParam.Value = IIf(txtToGrp.Text = "", "", txtToGrp.Text & " / " & txtTitleToGrp.Text)
            crParams.Add(crParam)
            rpt.DataDefinition.ParameterFields("pvTo").ApplyCurrentValues(crParams)

            crParam.Value = IIf(cmbMarkaz.Text = "", "همه مراکز", cmbMarkaz.Text & " / " & txtMarkaz.Text)
            crParams.Add(crParam)
            rpt.DataDefinition.ParameterFields("pvMarkaz").ApplyCurrentValues(crParams)

            ' Prn_Msg.rowStr flags decide whether the company name, header text and footer text
            ' are shown, and whether Bold is 1 or 0.
            crParam.Value = IIf(Prn_Msg.rowStr("PM_Title"), sysLogin.CompanyName, "")
            crParams.Add(crParam)
            rpt.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(crParams)

            If Prn_Msg.rowStr("PM_up_Yes") = True Then
                crParam.Value = Prn_Msg.rowStr("PM_up_txt")
            Else
                crParam.Value = " "
            End If
            crParams.Add(crParam)
            rpt.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(crParams)

            If Prn_Msg.rowStr("PM_dn_Yes") = True Then
                crParam.Value = Prn_Msg.rowStr("PM_dn_txt")
            Else
                crParam.Value = " "
            End If
            crParams.Add(crParam)
            rpt.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(crParams)

            If Prn_Msg.rowStr("PM_Big") = True Then
                crParam.Value = 1
            Else
                crParam.Value = 0
            End If
            crParams.Add(crParam)
            rpt.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(crParams)

            Dim Dlg As New sysViewReport("")
            Dlg.CrView.ShowExportButton = True
            Dlg.CrView.ReportSource = rpt
            Dlg.Text = "گردش کالا"
            ' Loading is ended before Show, and indxRpt is cleared so the Finally block skips it.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing

            Dlg.Show()
            Dlg = Nothing

        Catch ex As Exception
            ' On failure the loading item is ended first, then the message is shown; the report is
            ' not opened.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            If Not indxRpt Is Nothing Then
                frmMain.EndLoadReport(indxRpt)
                indxRpt = Nothing
            End If
        End Try
        newThread = Nothing

    End Sub

#Region " Buying Markaz Form "

    Private Sub cmbMarkaz_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.DropDown
        PopupMenuMarkaz = New dlgAccMenuCode(dlgAccMenuCode.BankName.Markaz, "", 2, cmbMarkaz)
    End Sub

    ''' <summary>
    ''' The code and title are copied only when returnCode is non-empty; the picker is disposed
    ''' either way.
    ''' </summary>
    Private Sub PopupMenuMarkaz_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuMarkaz.Closed
        If PopupMenuMarkaz.returnCode <> "" Then
            txtMarkaz.Text = PopupMenuMarkaz.returnTitle
            cmbMarkaz.Text = PopupMenuMarkaz.returnCode
        End If
        PopupMenuMarkaz.Dispose()
    End Sub

    Private Sub cmbMarkaz_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.Leave
        If cmbMarkaz.Text = "" Then
            txtMarkaz.Text = ""
            Exit Sub
        End If

        ' If no Markaz row matches, Read returns False and sdrLog(0) throws. The Catch then clears
        ' only txtMarkaz, keeping the typed code.
        Dim sqlCom As New SqlClient.SqlCommand("SELECT Z_Code, Z_Name FROM Markaz WHERE Z_Code =  @Code", DBBase)
        sqlCom.Parameters.AddWithValue("@Code", cmbMarkaz.Text)
        Dim sdrLog As SqlClient.SqlDataReader = sqlCom.ExecuteReader
        Try
            txtMarkaz.Text = ""
            sdrLog.Read()
            cmbMarkaz.Text = sdrLog(0).ToString
            txtMarkaz.Text = sdrLog(1).ToString
        Catch
            txtMarkaz.Text = ""
        End Try
        sdrLog.Close()
    End Sub

#End Region

#Region " Form Anbar & Errorgard "
    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        PopupMenu = New dlgAccMenuCode(dlgAccMenuCode.BankName.Anbar, "", 2, cmbAnbar)
    End Sub
    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        If PopupMenu.returnCode <> "" Then
            txtAnbar.Text = PopupMenu.returnTitle
            cmbAnbar.Text = PopupMenu.returnCode
        End If
        PopupMenu.Dispose()
    End Sub

    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        If cmbAnbar.Text = "" Then
            txtAnbar.Text = ""
            Exit Sub
        End If
        Dim sqlCom As New SqlClient.SqlCommand("SELECT  A_Name,A_Code FROM Anbar WHERE A_Code = @Code", DBYear)
        ' Val makes "12x" look up 12. A match rewrites cmbAnbar with the stored code. No match
        ' clears both boxes, so btnOK_Click then rejects the empty cmbAnbar.
        sqlCom.Parameters.AddWithValue("@Code", Val(cmbAnbar.Text))
        Dim sdrLog As SqlClient.SqlDataReader = sqlCom.ExecuteReader
        Try
            sdrLog.Read()
            txtAnbar.Text = sdrLog(0).ToString
            cmbAnbar.Text = sdrLog(1).ToString
        Catch
            txtAnbar.Text = ""
            cmbAnbar.Text = ""
        End Try
        sdrLog.Close()
    End Sub

    ''' <summary>
    ''' Pre-fills cmbAnbar and txtAnbar only when exactly one A_Flag = 1 row exists; zero or several
    ''' rows, or an error, leave the boxes as they are.
    ''' </summary>
    Private Sub CheckForAnbarCount()
        Dim da As New SqlClient.SqlDataAdapter("SELECT  A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", DBYear)
        Dim ds As New DataSet
        Try
            da.Fill(ds)
            If ds.Tables(0).Rows.Count = 1 Then
                cmbAnbar.Text = ds.Tables(0).Rows(0).Item(0)
                txtAnbar.Text = ds.Tables(0).Rows(0).Item(1)
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Same as CheckForAnbarCount, but reads Markaz from DBBase and fills cmbMarkaz and txtMarkaz.
    ''' </summary>
    Private Sub CheckForMarkazCount()
        Dim da As New SqlClient.SqlDataAdapter("SELECT Z_Code, Z_Name FROM Markaz WHERE Z_Flag = 1 ", DBBase)
        Dim ds As New DataSet
        Try
            da.Fill(ds)
            If ds.Tables(0).Rows.Count = 1 Then
                cmbMarkaz.Text = ds.Tables(0).Rows(0).Item(0)
                txtMarkaz.Text = ds.Tables(0).Rows(0).Item(1)
            End If
        Catch

        End Try
    End Sub

    Private Sub rptfrmStrPeriod_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckForAnbarCount()
        CheckForMarkazCount()
    End Sub

    Private Sub cmbAnbar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Load

    End Sub

#End Region
#Region " Popup menu Goroh "
    Private Sub txtFromGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.DropDown
        PopupMenuFGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.Goroh, "", 2, txtFromGrp)
    End Sub

    Private Sub txtToGrp_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.DropDown
        PopupMenuTGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.Goroh, "", 8, txtToGrp)
    End Sub

    ''' <summary>
    ''' After copying the chosen code, txtFromGrp_Leave is called directly to re-read the title from
    ''' GorohK.
    ''' </summary>
    Private Sub PopupMenuK_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFGrp.Closed
        If PopupMenuFGrp.returnCode <> "" Then
            txtFromGrp.Text = PopupMenuFGrp.returnCode
            txtTitleFromGrp.Text = PopupMenuFGrp.returnTitle
            txtFromGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuFGrp.Dispose()
    End Sub

    ''' <summary>
    ''' Mirrors the handler above for the upper bound of the group range.
    ''' </summary>
    Private Sub PopupMenuTGrp_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuTGrp.Closed
        If PopupMenuTGrp.returnCode <> "" Then
            txtToGrp.Text = PopupMenuTGrp.returnCode
            txtTitleToGrp.Text = PopupMenuTGrp.returnTitle
            txtToGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuTGrp.Dispose()
    End Sub

    Private Sub txtFromGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromGrp.Leave
        If txtFromGrp.Text = "" Then
            txtTitleFromGrp.Text = ""
            Exit Sub
        End If
        Dim sqlCom As New SqlClient.SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", DBYear)
        sqlCom.Parameters.AddWithValue("@Code", txtFromGrp.Text)
        Dim sdrLog As SqlClient.SqlDataReader = sqlCom.ExecuteReader
        Try
            ' The title is blanked before Read so that a missing code leaves it empty. The
            ' exception from reading a row that is not there is swallowed, and the typed code
            ' stays.
            txtTitleFromGrp.Text = ""
            sdrLog.Read()
            txtTitleFromGrp.Text = sdrLog(0)
            txtFromGrp.Text = sdrLog(1)
        Catch
        End Try
        sdrLog.Close()
    End Sub

    Private Sub txtToGrp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToGrp.Leave
        If txtToGrp.Text = "" Then
            txtTitleToGrp.Text = ""
            Exit Sub
        End If
        Dim sqlCom As New SqlClient.SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", DBYear)
        sqlCom.Parameters.AddWithValue("@Code", txtToGrp.Text)
        ' Same lookup as txtFromGrp_Leave, applied to the upper bound in txtToGrp and
        ' txtTitleToGrp.
        Dim sdrLog As SqlClient.SqlDataReader = sqlCom.ExecuteReader
        Try
            txtTitleToGrp.Text = ""
            sdrLog.Read()
            txtTitleToGrp.Text = sdrLog(0)
            txtToGrp.Text = sdrLog(1)
        Catch
        End Try
        sdrLog.Close()
    End Sub

#End Region
End Class
