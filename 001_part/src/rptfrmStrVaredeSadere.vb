' Builds a goods movement report from the Factor1 and Factor2 document tables and shows it in a
' Crystal Reports viewer dialog. The user fills warehouse, center and item codes through popup
' dialogs or by typing; each Leave handler looks up the matching name. When the report is
' requested, CheckInformation validates the input, FactorKind and btnReport_Click build the shared
' WhereCluse filter, and OpenReport runs either the detail query or the per-item summary query
' with that filter. AllNodesChecked, called through FactorKind, sets chvar before OpenReport reads
' it, so the filter must be built before the report opens.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Windows.Forms
Imports Class_Library.MessageBox
Imports Class_Library
Imports الماس


Public Class rptfrmStrVaredeSadere
    ''' <summary>
    ''' Set only by AllNodesChecked and read by OpenReport to choose between the two report titles;
    ''' it starts False.
    ''' </summary>
    Dim chvar As Boolean = False
    ''' <summary>
    ''' Holds the loading indicator returned by frmMain.StartLoadReport. While it is not Nothing,
    ''' btnReport_Click ignores clicks; OpenReport clears it on both success and failure.
    ''' </summary>
    Private indxRpt As ToolStripItem
    Dim newThread As Threading.Thread

#Region "Dialogs Out"

    ''' <summary>
    ''' A new dialog is assigned to each of these on every DropDown and disposed in its Closed
    ''' handler; WithEvents is what lets those Closed handlers run.
    ''' </summary>
    Private WithEvents PopupMenuAnbar1 As dlgAccMenuCode
    Private WithEvents PopupMenuAnbar2 As dlgAccMenuCode
    Private WithEvents PopupMenuMarkz As dlgAccMenuCode
    Private WithEvents PopupMenuKala As dlgStrMenuKala

#End Region

    '***********************************************************************************************

    Private Sub rptfrmVaredeSadere_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Expands both document kind trees so their child nodes, which the checks and filters
        ' read, are visible to tick.
        lstSadere.ExpandAll()
        lstVarede.ExpandAll()

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '''''''' کنترل تعداد انبار
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        CheckForAnbarCount()

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    End Sub

    Private Sub CheckForAnbarCount()

        ' Reads the warehouses with A_Flag = 1 from the DBYear connection.
        Dim cmd As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter("SELECT A_Code, A_Name FROM Anbar WHERE A_Flag = 1 ", DBYear)
        Dim table As New DataSet

        Try
            cmd.Fill(table)

            ' Pre-fills warehouse 1 only when exactly one such warehouse exists; with none or
            ' several, the fields stay empty, and the empty Catch leaves them empty on any failure
            ' too.
            If table.Tables(0).Rows.Count = 1 Then
                txtAnbar1.Text = table.Tables(0).Rows(0).Item(0)
                txtAnbarName1.Text = table.Tables(0).Rows(0).Item(1)
            End If

        Catch
        End Try

    End Sub
    '************************************************************************************************************
    Private Sub txtAnbar1_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAnbar1.DropDown
        ' The target text box is passed in, and the chosen code and name are read back in
        ' PopupMenuAnbar1_Closed.
        PopupMenuAnbar1 = New dlgAccMenuCode(dlgAccMenuCode.BankName.AnbarCode, "", 0, txtAnbar1)
    End Sub

    Private Sub txtAnbar2_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAnbar2.DropDown
        PopupMenuAnbar2 = New dlgAccMenuCode(dlgAccMenuCode.BankName.AnbarCode, "", 0, txtAnbar2)
    End Sub

    Private Sub txtMarkz_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMarkz.DropDown
        ' Same pattern as the warehouse popups, but it lists centers.
        PopupMenuMarkz = New dlgAccMenuCode(dlgAccMenuCode.BankName.MarkazName, "", 0, txtMarkz)
    End Sub

    Private Sub PopupMenuAnbar1_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenuAnbar1.Closed
        ' An empty title means nothing was picked, so the current code and name are kept.
        If PopupMenuAnbar1.returnTitle <> "" Then
            txtAnbar1.Text = PopupMenuAnbar1.returnCode
            txtAnbarName1.Text = PopupMenuAnbar1.returnTitle
        End If
        PopupMenuAnbar1.Dispose()
    End Sub
    Private Sub PopupMenuAnbar2_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenuAnbar2.Closed
        If PopupMenuAnbar2.returnTitle <> "" Then
            txtAnbar2.Text = PopupMenuAnbar2.returnCode
            txtAnbarName2.Text = PopupMenuAnbar2.returnTitle
        End If
        PopupMenuAnbar2.Dispose()
    End Sub
    Private Sub PopupMenuMarkz_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenuMarkz.Closed
        If PopupMenuMarkz.returnTitle <> "" Then
            txtMarkz.Text = PopupMenuMarkz.returnCode
            txtMarkzName.Text = PopupMenuMarkz.returnTitle
        End If
        PopupMenuMarkz.Dispose()
    End Sub
    Private Sub txtAnbar1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAnbar1.Leave
        If txtAnbar1.Text = "" Then
            txtAnbarName1.Text = ""
            Exit Sub
        End If
        ' Looks up the typed code. The name box is cleared first, so an unknown code leaves the
        ' name empty, and CheckInformation then rejects it.
        Dim comm As New SqlClient.SqlCommand("SELECT A_Name FROM Anbar WHERE A_Flag = 1 and " & "A_code = @code", DBYear)
        comm.Parameters.AddWithValue("@code", txtAnbar1.Text)
        Dim reader As SqlClient.SqlDataReader = comm.ExecuteReader
        Try
            txtAnbarName1.Text = ""
            reader.Read()
            ' When no row matches, reading column 0 throws; the empty Catch swallows this and the
            ' name stays empty.
            txtAnbarName1.Text = reader(0)
        Catch
        End Try
        reader.Close()
    End Sub
    Private Sub txtAnbar2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAnbar2.Leave
        If txtAnbar2.Text = "" Then
            txtAnbarName2.Text = ""
            Exit Sub
        End If
        Dim comm As New SqlClient.SqlCommand("SELECT A_Name FROM Anbar WHERE A_Flag = 1 and " & "A_code = @code", DBYear)
        comm.Parameters.AddWithValue("@code", txtAnbar2.Text)
        Dim reader As SqlClient.SqlDataReader = comm.ExecuteReader
        Try
            txtAnbarName2.Text = ""
            reader.Read()
            txtAnbarName2.Text = reader(0)
        Catch
        End Try
        reader.Close()
    End Sub
    Private Sub txtMarkz_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMarkz.Leave
        If txtMarkz.Text = "" Then
            txtMarkzName.Text = ""
            Exit Sub
        End If
        ' Centers are looked up on DBBase, while warehouses and items use DBYear.
        Dim comm As New SqlClient.SqlCommand("SELECT Z_Name FROM Markaz WHERE Z_Flag = 1 and " & "Z_code = @code", DBBase)
        comm.Parameters.AddWithValue("@code", txtMarkz.Text)
        Dim reader As SqlClient.SqlDataReader = comm.ExecuteReader
        Try
            txtMarkzName.Text = ""
            reader.Read()
            txtMarkzName.Text = reader(0)
        Catch
        End Try
        reader.Close()
    End Sub
    '************************************************************************************************************
    Private Function CheckInformation()
        '------------------ Check For Ind1
        If txtAnbar1.Text <> "" And txtAnbarName1.Text = "" Then
            ' A non-empty code with an empty name means the Leave lookup found no warehouse for
            ' it.
            ShowMessage(".کد انبار معتبر نمی باشد", Class_Library.MessageBox.MessageDlgType.Error)
            txtAnbar1.Focus()
            Return False
        End If

        If txtAnbar2.Text <> "" And txtAnbarName2.Text = "" Then
            ShowMessage(".کد انبار معتبر نمی باشد", Class_Library.MessageBox.MessageDlgType.Error)
            txtAnbar2.Focus()
            Return False
        End If

        ' Rejects the request unless at least one of the two warehouse codes is given.
        If txtAnbar1.Text = "" And txtAnbar2.Text = "" Then
            ShowMessage(clsMessages.EnterX("انبار دهنده و یا گیرنده"), Class_Library.MessageBox.MessageDlgType.Error)
            txtAnbar1.Focus()
            Return False
        End If

        ' Rejects the request unless at least one document kind is ticked in either tree.
        If Not NodesChecked() Then
            ShowMessage(clsMessages.EnterX("نوع سند"), Class_Library.MessageBox.MessageDlgType.Error)
            lstVarede.Focus()
            Return False
        End If

        Return True
    End Function
    '-------------------------------------------------------------------------------
    Private Function NodesChecked() As Boolean
        ' Only the direct children of each tree's first root node are examined, here and in the
        ' other tree functions.
        For Each ch As TreeNode In lstSadere.Nodes(0).Nodes
            If ch.Checked = True Then Return True
        Next
        For Each ch As TreeNode In lstVarede.Nodes(0).Nodes
            If ch.Checked = True Then Return True
        Next
        Return False
    End Function
    '-------------------------------------------------------------------------------
    Private Function AllNodesChecked() As Boolean
        ' Besides its result, this sets chvar, which OpenReport uses to pick the report title. It
        ' becomes True when an outgoing node is unchecked and no outgoing node is checked, and
        ' False otherwise. When every node is checked, chvar keeps its previous value.
        For Each ch As TreeNode In lstSadere.Nodes(0).Nodes
            If Not ch.Checked Then
                chvar = True
                For Each s As TreeNode In lstSadere.Nodes(0).Nodes
                    If s.Checked Then chvar = False
                Next
                Return False
            End If
        Next
        For Each ch As TreeNode In lstVarede.Nodes(0).Nodes
            If Not ch.Checked Then
                chvar = False
                Return False
            End If
        Next
        ' Reached only when every child node in both trees is ticked.
        Return True
    End Function
    '-------------------------------------------------------------------------------
    Private Function FactorKind() As String

        Dim Factors As String

        ' With every kind ticked, no F_Kind condition is added, so all kinds are reported.
        If AllNodesChecked() Then Return ""

        With lstVarede.Nodes(0)

            ' Each child position maps to a fixed F_Kind code, so the order here must match the
            ' node order in the tree. For example, ticking incoming nodes 0 and 2 gives "1, 3, ".
            Factors = IIf(.Nodes(0).Checked, "1, ", "") & _
                    IIf(.Nodes(1).Checked, "2, ", "") & _
                    IIf(.Nodes(2).Checked, "3, ", "") & _
                    IIf(.Nodes(3).Checked, "5, ", "") & _
                    IIf(.Nodes(4).Checked, "6, ", "") & _
                    IIf(.Nodes(5).Checked, "21, ", "") & _
                    IIf(.Nodes(6).Checked, "4, ", "") & _
                    IIf(.Nodes(7).Checked, "7, ", "")

        End With

        With lstSadere.Nodes(0)

            ' Codes for the outgoing tree are appended after the incoming ones.
            Factors += IIf(.Nodes(0).Checked, "10, ", "") & _
                    IIf(.Nodes(1).Checked, "2, ", "") & _
                    IIf(.Nodes(2).Checked, "13, ", "") & _
                    IIf(.Nodes(3).Checked, "12, ", "") & _
                    IIf(.Nodes(4).Checked, "14, ", "") & _
                    IIf(.Nodes(5).Checked, "15, ", "") & _
                    IIf(.Nodes(6).Checked, "20, ", "") & _
                    IIf(.Nodes(7).Checked, "16, ", "")

        End With

        ' Cuts the trailing ", " and wraps the list. For example, "1, 3, " becomes " F_Kind in (
        ' 1, 3 ) and ", and the trailing "and " joins it to the next condition.
        Return " F_Kind in ( " & Factors.Substring(0, Factors.Length - 2) & " ) and "

    End Function
    '-------------------------------------------------------------------------------
    Dim WhereCluse As String
    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click

        ' Blocks a second request while a report is still loading, and also blocks users without
        ' print permission.
        If Not indxRpt Is Nothing Then
            Exit Sub
        ElseIf sysAccess.U_List = False Then
            ShowMessage("!این کاربر اجازه چاپ ندارید", Class_Library.MessageBox.MessageDlgType.Error)
            Exit Sub
        ElseIf CheckInformation() = False Then
            Exit Sub
        End If

        ' Every condition ends in "and ". The warehouse filters depend on the looked-up name
        ' rather than the code, so only a validated code is applied. A date is filtered only when
        ' its text contains no underscore, which the code treats as incompletely entered.
        WhereCluse = " Where " & FactorKind() & _
                        IIf(txtAnbarName1.Text <> "", " F_Anbar = @Anbar1 and ", "") & _
                        IIf(txtAnbarName2.Text <> "", " F_Anbar2 = @Anbar2 and ", "") & _
                        IIf(txtMarkzName.Text <> "", "F_Mrkaz = @Markaz and ", "") & _
                        IIf(txtNoFrom.Text <> "", " F_No >= @NoFrom and ", "") & _
                        IIf(txtNoTo.Text <> "", " F_No <= @NoTo and ", "") & _
                        IIf(txtKala1.Text <> "", "  FK_Kala= @Kala and ", "") & _
                        IIf(InStr(txtDateFrom.Text, "_") = 0, "F_Date >= @DateFrom and ", "") & _
                        IIf(InStr(txtDateTo.Text, "_") = 0, "F_Date <= @DateTo and ", "")

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        If WhereCluse = " Where " Then
            ' No filter was chosen, so the query runs without a WHERE clause.
            WhereCluse = ""
        Else
            ' Removes the last four characters, the trailing "and ". For example, " Where  F_Anbar
            ' = @Anbar1 and " becomes " Where  F_Anbar = @Anbar1 ".
            WhereCluse = WhereCluse.Substring(0, WhereCluse.Length - 4)
        End If

        ''''''''''''''''''''''''''''''''''''

        indxRpt = frmMain.StartLoadReport("وارده/صادره كالا")

        ' Runs on the UI thread and returns only after the viewer dialog closes.
        OpenReport()

    End Sub
    '---------------------------------------------------------------------------------
    Private Sub OpenReport()

        Try

            ' The detail option lists each document line by date with its kind label and person or
            ' warehouse. Otherwise, lines are grouped per item with the summed quantity and the
            ' summed quantity times unit price.
            Dim SQLQuery As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter( _
            IIf(rdbRiz.Checked, _
            " Select F_Date AS 'تاریخ', " & _
            "CASE F_Kind " & _
            "When 20 Then 'پیش فاکتور' " & _
            "When 21 Then 'سفارش خرید ' " & _
            "When 1 Then 'فاکتور خرید ' " & _
            "When 2 Then 'انتقال کالا' " & _
            "When 3 Then 'تعدیل اضافه ' " & _
            "When 4 Then 'قبض برگشت '   " & _
            "When 5 Then 'رسید تولید' " & _
            "When 6 Then 'مرجوع فروش' " & _
            "When 7 Then 'رسید انبار' " & _
            "When 10 Then 'فاکتور فروش ' " & _
            "When 11 Then 'حواله انتقالی' " & _
            "When 15 Then 'فروش امانی ' " & _
            "When 16 Then 'حواله انبار' " & _
            "When 12 Then 'تعدیل کسر ' " & _
            "When 13 Then 'حواله مصرف ' " & _
            "When 14 Then 'مرجوع خرید ' " & _
            "END AS 'نوع سند', " & _
            "FK_Kala AS 'کد کالا', K_Name AS 'نام کالا', K_Vahed AS 'واحد',  " & _
            "Case When F_Moshtari is null " & _
            "Then A_Name Else M_Name End AS 'شخص/انبار', FK_Num As 'مقدار', FK_Mab AS 'فی' " & _
            "From Factor1 Inner Join Factor2 On F_Factor = FK_Factor Inner Join Kala On FK_Kala = K_Code " & _
            "Left Outer Join Moshtari On F_Moshtari = M_Code " & _
            "Left Outer Join Anbar On F_Anbar2 = A_Code" & WhereCluse & _
            " Order By F_Date, FK_Factor, FK_Radif ", _
            " Select FK_Kala AS 'کد کالا', K_Name AS 'نام کالا', K_Vahed AS 'واحد', Sum(FK_Num) As 'مقدار', " & _
            "Sum(FK_Num*FK_Mab) AS 'فی' " & _
            "From Factor2 Inner Join Factor1 On F_Factor = FK_Factor Inner Join Kala On FK_Kala = K_Code " & _
             WhereCluse & _
            " Group By FK_Kala, K_Name, K_Vahed Order By FK_Kala"), DBYear)

            ' All parameters are added whatever WhereCluse contains; Val turns blank or
            ' non-numeric text into 0, and parameters the filter does not use are simply not
            ' referenced.
            With SQLQuery.SelectCommand.Parameters
                .AddWithValue("@Anbar1", Val(txtAnbar1.Text))
                .AddWithValue("@Anbar2", Val(txtAnbar2.Text))
                .AddWithValue("@Markaz", Val(txtMarkz.Text))
                .AddWithValue("@NoFrom", Val(txtNoFrom.Text))
                .AddWithValue("@NoTo", Val(txtNoTo.Text))
                .AddWithValue("@Kala", Val(txtKala1.Text))
                ' Dates are passed as the raw text of the boxes and compared against F_Date as
                ' given.
                .AddWithValue("@DateFrom", txtDateFrom.Text)
                .AddWithValue("@DateTo", txtDateTo.Text)
            End With

            Dim SQLTable As New DataSet
            SQLQuery.Fill(SQLTable)

            Dim PV As New CrystalDecisions.Shared.ParameterValues
            Dim PD As New CrystalDecisions.Shared.ParameterDiscreteValue

            Dim rptAcc As ReportDocument
            If rdbRiz.Checked Then
                rptAcc = New rptStrVaredeSadereRiz()
            Else
                rptAcc = New rptStrVaredeSadereKoli()
            End If
            ' The report's first table reads its rows from the query result, so the column aliases
            ' above have to stay in step with the report fields.
            rptAcc.Database.Tables(0).SetDataSource(SQLTable.Tables(0))

            PD.Value = txtAnbarName1.Text
            PV.Add(PD)
            rptAcc.DataDefinition.ParameterFields("Anbar1").ApplyCurrentValues(PV)
            PD.Value = txtAnbarName2.Text
            PV.Add(PD)
            rptAcc.DataDefinition.ParameterFields("Anbar2").ApplyCurrentValues(PV)
            ' An incomplete date is shown as blank, matching its omission from the filter.
            PD.Value = IIf(InStr(txtDateFrom.Text, "_") = 0, txtDateFrom.Text, "")
            PV.Add(PD)
            rptAcc.DataDefinition.ParameterFields("DateFrom").ApplyCurrentValues(PV)
            PD.Value = IIf(InStr(txtDateTo.Text, "_") = 0, txtDateTo.Text, "")
            PV.Add(PD)
            rptAcc.DataDefinition.ParameterFields("DateTo").ApplyCurrentValues(PV)
            ' chvar here is the value AllNodesChecked left during FactorKind in btnReport_Click.
            PD.Value = IIf(chvar, "گزارش وارده", "گزارش صادره")
            PV.Add(PD)
            rptAcc.DataDefinition.ParameterFields("pvtitle").ApplyCurrentValues(PV)
            PD.Value = KindVahed.K_Float
            PV.Add(PD)
            rptAcc.DataDefinition.ParameterFields("K_Float").ApplyCurrentValues(PV)
            PD.Value = KindVahed.K_RGHM
            PV.Add(PD)
            rptAcc.DataDefinition.ParameterFields("K_RGHM").ApplyCurrentValues(PV)
            PD.Value = الماس.clsGeneralModule.DateTime()
            PV.Add(PD)
            rptAcc.DataDefinition.ParameterFields("DateTime").ApplyCurrentValues(PV)


            ' The company name is printed only when the PM_Title print setting is on.
            PD.Value = IIf(Prn_Msg.rowStr("PM_Title"), sysLogin.CompanyName, "")
            PV.Add(PD)
            rptAcc.DataDefinition.ParameterFields("SystemName").ApplyCurrentValues(PV)

            ' The header text is taken from the print settings when PM_up_Yes is set; otherwise a
            ' single space is sent.
            If Prn_Msg.rowStr("PM_up_Yes") Then
                PD.Value = Prn_Msg.rowStr("PM_up_txt")
            Else
                PD.Value = " "
            End If
            PV.Add(PD)
            rptAcc.DataDefinition.ParameterFields("pvBalanevis").ApplyCurrentValues(PV)

            PD.Value = ""

            ' The footer text is sent only when PM_dn_Yes is set; otherwise the empty string
            ' assigned above is kept.
            If Prn_Msg.rowStr("PM_dn_Yes") Then
                PD.Value = Prn_Msg.rowStr("PM_dn_txt")
            End If
            PV.Add(PD)
            rptAcc.DataDefinition.ParameterFields("pvZirnevis").ApplyCurrentValues(PV)

            Dim frmopen As New sysViewReport("")
            frmopen.CrView.ReportSource = rptAcc
            frmopen.Text = "وارده/صادره کالا"

            ' The loading indicator is ended before the modal viewer opens, so the button works
            ' again once the viewer is closed.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            frmopen.ShowDialog()
            frmopen.Dispose()
            frmopen = Nothing
            ' The viewer is disposed first, then the report document is closed and disposed, since
            ' the viewer used it as its source.
            rptAcc.Close()
            rptAcc.Dispose()

        Catch ex As Exception
            ' On any failure the indicator is also ended and cleared, so later clicks are not
            ' blocked.
            frmMain.EndLoadReport(indxRpt)
            indxRpt = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        newThread = Nothing
    End Sub

    Private Sub lstSadere_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles lstSadere.AfterCheck
        ' Ticking any outgoing node makes the incoming tree read-only, and clearing them all
        ' unlocks it, so kinds can be ticked in only one tree at a time.
        lstVarede.ReadOnly = False
        For Each ch As TreeNode In lstSadere.Nodes(0).Nodes
            If ch.Checked = True Then lstVarede.ReadOnly = True
        Next
    End Sub

    Private Sub lstVarede_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles lstVarede.AfterCheck
        ' Mirrors the handler above, the other way round.
        lstSadere.ReadOnly = False
        For Each ch As TreeNode In lstVarede.Nodes(0).Nodes
            If ch.Checked = True Then lstSadere.ReadOnly = True
        Next
    End Sub
    Private Sub txtMarkz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMarkz.Load

    End Sub

    Private Sub PopupMenuKala_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenuKala.Closed
        ' As with the other popups, an empty title leaves the item fields unchanged.
        If PopupMenuKala.returnTitle <> "" Then
            txtKala1.Text = PopupMenuKala.returnCode
            txtKalaName1.Text = PopupMenuKala.returnTitle
        End If
        PopupMenuKala.Dispose()
    End Sub

    Private Sub txtKala1_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKala1.DropDown
        PopupMenuKala = New dlgStrMenuKala(dlgStrMenuKala.BankName.KalaName, txtKala1)
    End Sub

    Private Sub txtKala1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKala1.Leave
        If txtKala1.Text = "" Then
            txtKalaName1.Text = ""
            Exit Sub
        End If
        ' Besides the name, the stored K_Code is read back and written into the box, so the code
        ' used by the filter comes from the Kala row.
        Dim comm As New SqlClient.SqlCommand("SELECT K_Name ,K_Code FROM Kala WHERE K_Code = @code", DBYear)
        comm.Parameters.AddWithValue("@code", txtKala1.Text)
        Dim reader As SqlClient.SqlDataReader = comm.ExecuteReader
        Try
            txtKalaName1.Text = ""
            reader.Read()
            txtKalaName1.Text = reader(0)
            txtKala1.Text = reader(1)
        Catch
        End Try
        reader.Close()
    End Sub

    Private Sub txtKala1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKala1.Load

    End Sub

End Class
