' Builds a profit-and-loss report per item (Kala) from invoice data and shows it in a Crystal
' Reports viewer. The report button checks the print permission and the required warehouse, then
' OpenReport runs one grouped query over Factor1/Factor2. It then calls a stored procedure once
' for each item with a nonzero net quantity to fill SumAvg, and passes the filter captions and
' print settings from Prn_Msg as report parameters. The indxRpt field is set when loading starts
' and cleared on every exit path of OpenReport, so a second click while a report is loading does
' nothing. The DropDown, Closed and Leave handlers fill each code box and its title box, and Load
' pre-fills the center and warehouse when only one active row exists.
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports الماس
Public Class rptfrmStrSoodoZian
    Private str As String
    ''' <summary>
    ''' Handle returned by frmMain.StartLoadReport; while it is not Nothing a report is loading and
    ''' btnOK_Click exits at once.
    ''' </summary>
    Private indxRpt As ToolStripItem
    Private newThread As System.Threading.Thread
    Private WithEvents PopupMenuKala As dlgAccMenuCode

    ''' <summary>
    ''' The warehouse code is the only field the report requires; the other filters may be left
    ''' empty.
    ''' </summary>
    Private Function CheckInf() As Boolean
        If cmbAnbar.Text = "" Then
            Class_Library.MessageBox.ShowMessage(".عنوان انبار را وارد نمایید", Class_Library.MessageBox.MessageDlgType.Error)
            cmbAnbar.Focus()
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Checks run in a fixed order: the re-entry guard, then the U_List permission, then CheckInf.
    ''' Only after all three pass is the loading indicator started and its handle stored before
    ''' OpenReport runs.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        If indxRpt IsNot Nothing Then Exit Sub
        If sysAccess.U_List = False Then
            Class_Library.MessageBox.ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Error)
            Exit Sub
        End If
        If CheckInf() = False Then Exit Sub
        indxRpt = frmMain.StartLoadReport("سود و زيان")
        OpenReport()
    End Sub
    Private Sub OpenReport()
        Dim Da As SqlDataAdapter
        Dim DtTmp As DataTable
        Try
            DtTmp = New DataTable("tbl")
            ' Each filter that is set adds " condition and ", so the string always ends in "and ".
            ' A date filter is used only when its masked box has no "_" left, which means it is
            ' fully typed.
            Dim WhereStr As String = " and " & _
                        IIf(cmbMarkaz.Text <> "", " F_Mrkaz = @Markaz and ", "") + _
                        IIf(cmbAnbar.Text <> "", " F_Anbar = @Anbar and ", "") + _
                        IIf(txtFromGrp.Text <> "", " K_Goroh >= @FromGrp and ", "") + _
                        IIf(txtToGrp.Text <> "", " K_Goroh <= @ToGrp and ", "") & _
                        IIf(InStr(txtDateFrom.Text, "_") = 0, " F_Date >= @DateFrom and ", "") & _
                        IIf(InStr(txtDateTo.Text, "_") = 0, " F_Date <= @DateTo and ", "")

            ' SumRial adds FK_Num*FK_Mab for F_Kind 10 and subtracts it for F_Kind 6, and
            ' NumForoosh does the same with FK_Num alone. For example, 5 units at 100 with kind 10
            ' and 1 unit at 100 with kind 6 give SumRial 400 and NumForoosh 4. Substring(0, Len-4)
            ' removes the last "and ". With no filters WhereStr is " and ", which is cut to " ",
            ' and only the F_Kind condition remains.
            Dim Da2 As New SqlDataAdapter(" Select Distinct K_Code as Code, K_Name as Name, 0 AS SumAvg  " & _
                       ",SUM((CASE F_Kind WHEN 10 THEN (FK_Num * FK_Mab) ELSE 0 END) - (CASE F_Kind WHEN 6 THEN (FK_Num * FK_Mab) ELSE 0 END)) as SumRial, " & _
                                        "SUM((CASE F_Kind WHEN 10 THEN (FK_Num) ELSE 0 END)" & _
                       "- (CASE F_Kind WHEN 6 THEN (FK_Num) ELSE 0 END)) AS NumForoosh " & _
                            " From Kala Join Factor2 On FK_Kala = K_Code Join Factor1 On F_Factor = FK_Factor " & _
                                        " Where  F_Kind IN (6, 10)  " & WhereStr.Substring(0, Len(WhereStr) - 4) & _
                        " Group By K_Code, K_Name Order By K_Code ", DBYear)

            ' Numeric filters are sent as Decimal and added only when set, matching the conditions
            ' built into WhereStr.
            If cmbMarkaz.Text <> "" Then Da2.SelectCommand.Parameters.AddWithValue("@Markaz", CDec(cmbMarkaz.Text))
            If cmbAnbar.Text <> "" Then Da2.SelectCommand.Parameters.AddWithValue("@Anbar", CDec(cmbAnbar.Text))
            If txtFromGrp.Text <> "" Then Da2.SelectCommand.Parameters.AddWithValue("@FromGrp", CDec(txtFromGrp.Text))
            If txtToGrp.Text <> "" Then Da2.SelectCommand.Parameters.AddWithValue("@ToGrp", CDec(txtToGrp.Text))
            Da2.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
            Da2.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)

            ' The timeout is set to 600 seconds because the grouped query can run long over a
            ' year's invoices.
            Da2.SelectCommand.CommandTimeout = 600
            ' The columns are declared before Fill so SumAvg exists as Decimal and can be written
            ' later. The query returns SumAvg as constant 0, and it is replaced per row below.
            DtTmp.Columns.Add("Code", Type.GetType("System.String"))
            DtTmp.Columns.Add("Name", Type.GetType("System.String"))
            DtTmp.Columns.Add("SumAvg", Type.GetType("System.Decimal"))
            DtTmp.Columns.Add("SumRial", Type.GetType("System.Decimal"))
            DtTmp.Columns.Add("NumForoosh", Type.GetType("System.Decimal"))
            Da2.Fill(DtTmp)

            ' With no rows the loading indicator is ended and indxRpt cleared here, so the next
            ' button click is accepted again.
            If DtTmp.Rows.Count = 0 Then
                Class_Library.MessageBox.ShowMessage(".اطلاعاتی موجود نمی باشد", Class_Library.MessageBox.MessageDlgType.Information)
                frmMain.EndLoadReport(indxRpt)
                indxRpt = Nothing
                newThread = Nothing
                Exit Sub
            End If

            ' A single adapter is reused for every row; its command text and parameters are reset
            ' on each pass.
            Da = New SqlDataAdapter("", DBYear)
            Dim Dta4 As New DataTable
            For Each Drows As DataRow In DtTmp.Rows
                ' Only rows with a nonzero net quantity get a SumAvg lookup. Rows that net to zero
                ' keep SumAvg 0 and have SumRial forced to 0.
                If Drows("NumForoosh") <> 0 Then

                    ' The stored procedure without a start date is chosen only when the box equals
                    ' the empty mask exactly. A partly typed start date still goes to
                    ' str_GetSumVaredeFrom.
                    If txtDateFrom.Text = "____/__/__" Then
                        Da.SelectCommand.CommandText = "exec str_GetSumVarede @Code, @Markaz, @Anbar, @DateTo, @Num"
                    Else
                        Da.SelectCommand.CommandText = "exec str_GetSumVaredeFrom @Code, @Markaz, @Anbar, @DateFrom, @DateTo, @Num"
                    End If
                    Da.SelectCommand.Parameters.Clear()
                    Da.SelectCommand.Parameters.AddWithValue("@Code", Drows("Code"))
                    ' An empty center or warehouse is sent to the procedure as "-1" instead of
                    ' being left out as in the main query.
                    Da.SelectCommand.Parameters.AddWithValue("@Markaz", IIf(cmbMarkaz.Text = "", "-1", cmbMarkaz.Text))
                    Da.SelectCommand.Parameters.AddWithValue("@Anbar", IIf(cmbAnbar.Text = "", "-1", cmbAnbar.Text))
                    Da.SelectCommand.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text)
                    Da.SelectCommand.Parameters.AddWithValue("@DateTo", txtDateTo.Text)
                    ' The net quantity of the row is passed in @Num. The first cell of the
                    ' procedure's first result row becomes SumAvg.
                    Da.SelectCommand.Parameters.AddWithValue("@Num", Drows("NumForoosh"))

                    ' Dta4 is cleared before each Fill so that Rows(0) holds the result for the
                    ' current item and not an earlier one.
                    Dta4.Clear()
                    Da.Fill(Dta4)
                    Drows("SumAvg") = Dta4.Rows(0).Item(0)
                Else
                    Drows("SumRial") = 0
                End If
            Next

            ' One ParameterValues collection and one discrete value object are reused for every
            ' report parameter. Each value is set, added, then applied to its named field right
            ' away.
            Dim crvinAqsatPardakhtSanavati As New ParameterValues
            Dim crpvinAqsatPardakhtSanavati As New ParameterDiscreteValue
            Dim rptDocinAqsatPardakhtSanavati As New rptStrSoodoZian
            rptDocinAqsatPardakhtSanavati.Database.Tables(0).SetDataSource(DtTmp)

            ' K_Float and K_RGHM come from KindVahed and are passed through to the report
            ' unchanged.
            crpvinAqsatPardakhtSanavati.Value = KindVahed.K_Float : crvinAqsatPardakhtSanavati.Add(crpvinAqsatPardakhtSanavati)
            rptDocinAqsatPardakhtSanavati.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(crvinAqsatPardakhtSanavati)
            crpvinAqsatPardakhtSanavati.Value = KindVahed.K_RGHM : crvinAqsatPardakhtSanavati.Add(crpvinAqsatPardakhtSanavati)
            rptDocinAqsatPardakhtSanavati.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(crvinAqsatPardakhtSanavati)

            ' A date box that still contains "_" is sent as an empty caption, the same test used
            ' for the query filter.
            crpvinAqsatPardakhtSanavati.Value = IIf(InStr(txtDateFrom.Text, "_") <> 0, "", txtDateFrom.Text) : crvinAqsatPardakhtSanavati.Add(crpvinAqsatPardakhtSanavati)
            rptDocinAqsatPardakhtSanavati.DataDefinition.ParameterFields("pvDateFrom").ApplyCurrentValues(crvinAqsatPardakhtSanavati)

            crpvinAqsatPardakhtSanavati.Value = IIf(InStr(txtDateTo.Text, "_") <> 0, "", txtDateTo.Text) : crvinAqsatPardakhtSanavati.Add(crpvinAqsatPardakhtSanavati)
            rptDocinAqsatPardakhtSanavati.DataDefinition.ParameterFields("pvDate").ApplyCurrentValues(crvinAqsatPardakhtSanavati)

            ' The warehouse and center captions combine code and title as "code / title", or show
            ' an all-items label when the box is empty.
            crpvinAqsatPardakhtSanavati.Value = IIf(cmbAnbar.Text = "", "همه انبارها", cmbAnbar.Text & " / " & txtAnbar.Text) : crvinAqsatPardakhtSanavati.Add(crpvinAqsatPardakhtSanavati)
            rptDocinAqsatPardakhtSanavati.DataDefinition.ParameterFields("pvAnbar").ApplyCurrentValues(crvinAqsatPardakhtSanavati)

            crpvinAqsatPardakhtSanavati.Value = IIf(txtFromGrp.Text = "", "", txtFromGrp.Text & " / " & txtTitleFromGrp.Text) : crvinAqsatPardakhtSanavati.Add(crpvinAqsatPardakhtSanavati)
            rptDocinAqsatPardakhtSanavati.DataDefinition.ParameterFields("pvFrom").ApplyCurrentValues(crvinAqsatPardakhtSanavati)

            crpvinAqsatPardakhtSanavati.Value = IIf(txtToGrp.Text = "", "", txtToGrp.Text & " / " & txtTitleToGrp.Text) : crvinAqsatPardakhtSanavati.Add(crpvinAqsatPardakhtSanavati)
            rptDocinAqsatPardakhtSanavati.DataDefinition.ParameterFields("pvTo").ApplyCurrentValues(crvinAqsatPardakhtSanavati)

            crpvinAqsatPardakhtSanavati.Value = IIf(cmbMarkaz.Text = "", "همه مراکز", cmbMarkaz.Text & " / " & txtMarkaz.Text) : crvinAqsatPardakhtSanavati.Add(crpvinAqsatPardakhtSanavati)
            rptDocinAqsatPardakhtSanavati.DataDefinition.ParameterFields("pvMarkaz").ApplyCurrentValues(crvinAqsatPardakhtSanavati)

            ' The company name is printed only when the PM_Title flag in Prn_Msg is true;
            ' otherwise a single space is sent.
            crpvinAqsatPardakhtSanavati.Value = IIf(Prn_Msg.rowStr("PM_Title"), sysLogin.CompanyName, " ") : crvinAqsatPardakhtSanavati.Add(crpvinAqsatPardakhtSanavati)
            rptDocinAqsatPardakhtSanavati.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(crvinAqsatPardakhtSanavati)

            ' The header and footer texts come from Prn_Msg only when their Yes flags are set.
            ' Otherwise a space is sent instead of an empty string.
            If Prn_Msg.rowStr("PM_up_Yes") = True Then
                crpvinAqsatPardakhtSanavati.Value = Prn_Msg.rowStr("PM_up_txt")
            Else
                crpvinAqsatPardakhtSanavati.Value = " "
            End If
            crvinAqsatPardakhtSanavati.Add(crpvinAqsatPardakhtSanavati)
            rptDocinAqsatPardakhtSanavati.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(crvinAqsatPardakhtSanavati)
            If Prn_Msg.rowStr("PM_dn_Yes") = True Then
                crpvinAqsatPardakhtSanavati.Value = Prn_Msg.rowStr("PM_dn_txt")
            Else
                crpvinAqsatPardakhtSanavati.Value = " "
            End If
            crvinAqsatPardakhtSanavati.Add(crpvinAqsatPardakhtSanavati)
            rptDocinAqsatPardakhtSanavati.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(crvinAqsatPardakhtSanavati)

            ' The PM_Big flag becomes the numeric Bold parameter, 1 or 0.
            If Prn_Msg.rowStr("PM_Big") = True Then
                crpvinAqsatPardakhtSanavati.Value = 1
            Else
                crpvinAqsatPardakhtSanavati.Value = 0
            End If
            crvinAqsatPardakhtSanavati.Add(crpvinAqsatPardakhtSanavati)
            rptDocinAqsatPardakhtSanavati.DataDefinition.ParameterFields("Bold").ApplyCurrentValues(crvinAqsatPardakhtSanavati)

            Dim FShowRpt As New sysViewReport("")

            FShowRpt.CrView.ReportSource = rptDocinAqsatPardakhtSanavati
            FShowRpt.Text = "سود و زيان"
            ' The loading indicator is ended before the viewer is shown, and indxRpt is cleared so
            ' another report can be requested.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            FShowRpt.Show()
            FShowRpt = Nothing

        Catch ex As Exception
            ' Any failure in the query, the procedure or the report setup ends the loading state
            ' the same way as success, then shows the exception text.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "General Error")
        End Try
        newThread = Nothing

    End Sub
    Private Sub cmbMarkaz_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.DropDown
        ' Opens the center code picker tied to cmbMarkaz; the result is read in
        ' PopupMenuMarkaz_Closed.
        PopupMenuMarkaz = New dlgAccMenuCode(dlgAccMenuCode.BankName.MarkazCode, "", 2, cmbMarkaz)
    End Sub
    Private WithEvents PopupMenuMarkaz As dlgAccMenuCode
    Private Sub PopupMenuMarkaz_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuMarkaz.Closed
        ' An empty returnCode means nothing was picked, so the current entries stay. The dialog is
        ' disposed either way.
        If PopupMenuMarkaz.returnCode <> "" Then
            txtMarkaz.Text = PopupMenuMarkaz.returnTitle
            cmbMarkaz.Text = PopupMenuMarkaz.returnCode
        End If
        PopupMenuMarkaz.Dispose()
    End Sub
    Private Sub cmbMarkaz_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkaz.Leave
        If cmbMarkaz.Text = "" Then
            txtMarkaz.Text = ""
        Else
            ' Center codes are looked up in the base database (DBBase), while warehouses and
            ' groups use DBYear.
            Dim Com As New SqlClient.SqlCommand("SELECT Z_Code, Z_Name FROM Markaz WHERE Z_Code =  @Code", DBBase)
            Com.Parameters.AddWithValue("@Code", cmbMarkaz.Text)
            Dim Rs_Code As SqlDataReader = Com.ExecuteReader
            Try
                txtMarkaz.Text = ""

                ' If no row matches, Read returns False and reading Rs_Code(0) throws. The Catch
                ' then clears both the code and the title.
                Rs_Code.Read()
                cmbMarkaz.Text = Rs_Code(0).ToString
                txtMarkaz.Text = Rs_Code(1).ToString
            Catch
                cmbMarkaz.Text = ""
                txtMarkaz.Text = ""
            End Try
            Rs_Code.Close()
        End If
    End Sub
    Private Sub txtCodeK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.DropDown
        PopupMenu = New dlgAccMenuCode(dlgAccMenuCode.BankName.Anbar, "", 2, cmbAnbar)
    End Sub
    Private WithEvents PopupMenu As dlgAccMenuCode
    Private Sub PopupMenu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenu.Closed
        If PopupMenu.returnCode <> "" Then
            txtAnbar.Text = PopupMenu.returnTitle
            cmbAnbar.Text = PopupMenu.returnCode
        End If
        PopupMenu.Dispose()
    End Sub
    Private Sub cmbAnbar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnbar.Leave
        ' A non-numeric warehouse code only clears the title and skips the lookup, since CDec
        ' below would fail on it.
        If cmbAnbar.Text = "" OrElse Not IsNumeric(cmbAnbar.Text) Then
            txtAnbar.Text = ""
        Else
            Dim Com As SqlCommand = New SqlCommand("SELECT  A_Name,A_Code FROM Anbar WHERE A_Code = @Code", DBYear)
            Com.Parameters.AddWithValue("@Code", CDec(cmbAnbar.Text))
            Dim Rs_Code As SqlDataReader = Com.ExecuteReader
            Try
                txtAnbar.Text = ""
                ' With no matching row, the exception after Read is caught and the title stays
                ' empty, while the typed code is kept.
                Rs_Code.Read()
                txtAnbar.Text = Rs_Code(0).ToString
                cmbAnbar.Text = Rs_Code(1).ToString

            Catch
                txtAnbar.Text = ""
            End Try
            Rs_Code.Close()
        End If
    End Sub

    Private Sub txtFromGrp_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFromGrp.DropDown
        PopupMenuFGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.KalaGormeCode, "", 2, txtFromGrp)
    End Sub
    Private Sub txtTOGrp_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtToGrp.DropDown
        ' The "to" group picker passes 8 where the "from" picker passes 2; both use the item group
        ' bank.
        PopupMenuTGrp = New dlgAccMenuCode(dlgAccMenuCode.BankName.KalaGormeCode, "", 8, txtToGrp)
    End Sub
    Private WithEvents PopupMenuFGrp As dlgAccMenuCode
    Private Sub PopupMenuK_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuFGrp.Closed
        If PopupMenuFGrp.returnCode <> "" Then
            txtFromGrp.Text = PopupMenuFGrp.returnCode
            txtTitleFromGrp.Text = PopupMenuFGrp.returnTitle
            ' After a pick the Leave handler is called directly so the code and title are checked
            ' against GorohK, as if the user left the box.
            txtFromGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuFGrp.Dispose()
    End Sub
    Private WithEvents PopupMenuTGrp As dlgAccMenuCode
    Private Sub PopupMenuTGrp_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupMenuTGrp.Closed
        If PopupMenuTGrp.returnCode <> "" Then
            txtToGrp.Text = PopupMenuTGrp.returnCode
            txtTitleToGrp.Text = PopupMenuTGrp.returnTitle
            txtToGrp_Leave(Nothing, Nothing)
        End If
        PopupMenuTGrp.Dispose()
    End Sub
    Private Sub txtFromGrp_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFromGrp.Leave
        If txtFromGrp.Text = "" Then
            txtTitleFromGrp.Text = ""
        Else
            Dim Com As New SqlClient.SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", DBYear)
            Com.Parameters.AddWithValue("@Code", txtFromGrp.Text)
            Dim Rs_Code As SqlDataReader = Com.ExecuteReader
            Try
                txtTitleFromGrp.Text = ""
                ' The title is cleared before Read, so an unknown group code leaves an empty title
                ' and an unchanged code. The empty Catch hides the read error.
                Rs_Code.Read()
                txtTitleFromGrp.Text = Rs_Code(0)
                txtFromGrp.Text = Rs_Code(1)

            Catch
            End Try
            Rs_Code.Close()
        End If
    End Sub
    Private Sub txtToGrp_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtToGrp.Leave
        If txtToGrp.Text = "" Then
            txtTitleToGrp.Text = ""
        Else
            Dim Com As New SqlClient.SqlCommand("SELECT GK_Name ,GK_Code FROM GorohK WHERE GK_Code = @Code", DBYear)
            Com.Parameters.AddWithValue("@Code", txtToGrp.Text)
            Dim Rs_Code As SqlDataReader = Com.ExecuteReader
            Try
                txtTitleToGrp.Text = ""
                ' Same lookup as txtFromGrp_Leave: an unknown code ends with an empty title and
                ' the code left as typed.
                Rs_Code.Read()
                txtTitleToGrp.Text = Rs_Code(0)
                txtToGrp.Text = Rs_Code(1)
            Catch
            End Try
            Rs_Code.Close()
        End If

    End Sub
    Private Sub CheckForAnbarCount()
        Dim Da As New SqlDataAdapter("SELECT  A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", DBYear)
        Dim Ds As New DataSet
        Try
            Da.Fill(Ds)
            ' The warehouse is filled in only when exactly one active row (A_Flag = 1) exists.
            ' Zero or several rows leave the box empty, and errors are ignored.
            If Ds.Tables(0).Rows.Count = 1 Then
                cmbAnbar.Text = Ds.Tables(0).Rows(0)(0)
                txtAnbar.Text = Ds.Tables(0).Rows(0)(1)

            End If
        Catch
        End Try
    End Sub
    Private Sub CheckForMarkazCount()
        Dim Da As New SqlDataAdapter("SELECT Z_Code, Z_Name FROM Markaz WHERE Z_Flag = 1 ", DBBase)
        Dim Ds As New DataSet
        Try
            Da.Fill(Ds)
            ' The center is pre-filled the same way, from active Markaz rows in DBBase.
            If Ds.Tables(0).Rows.Count = 1 Then
                cmbMarkaz.Text = Ds.Tables(0).Rows(0)(0)
                txtMarkaz.Text = Ds.Tables(0).Rows(0)(1)

            End If
        Catch
        End Try
    End Sub
    Private Sub rptfrmStrSoodoZian_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The center is pre-filled first, then the warehouse; the two are independent of each
        ' other.
        CheckForMarkazCount()
        CheckForAnbarCount()
    End Sub
End Class
