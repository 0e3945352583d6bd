Imports Component_Library
Imports الماس
Imports Class_Library.Functions
Public Class cbnCheckStatus

    ''' <summary>
    ''' Loads one row per check with C_Mab &gt; 0, joined to each of its Payment2 rows, so a check
    ''' with several payment rows appears several times and a check with none appears once with null
    ''' P2_ columns. When a payment row exists, Hesab, Kind and Acc2 come from it, otherwise from
    ''' the check itself. Mab takes P2_Mab when positive, else C_Mab. BName is null for a P2_Kind
    ''' outside the listed codes. C_BnkShobe uses the bank table's name when the code matches,
    ''' otherwise C_Bank and C_Shobeh joined by a space.
    ''' </summary>
    Dim sda As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter("Select Case P2_Kind " & _
                                                                 "When 1 Then 'دریافت' " & _
                                                                 "When 2 Then 'پرداخت' " & _
                                                                 "When 3 Then 'انتقال حساب اشخاص' " & _
                                                                 "When 4 Then 'وصول و واگذاری چک دریافتی' " & _
                                                                 "When 5 Then 'پراخت چکهای سررسید شده'  " & _
                                                                 "When 6 Then 'انتقال به حسابها' " & _
                                                                 "When 8 Then 'پرداخت چکهای مدت دار' " & _
                                       "When 9 Then 'خدمات' End As BName,    " & _
                                   "Case (Case When P2_KindC is null " & _
                                            "Then C_Kind Else P2_KindC End) When 0 Then 'وصول شد' " & _
                                                                "When 1 Then 'در جریان وصول' " & _
                                                                "When 2 Then 'واگذاری' " & _
                                                                "When 3 Then 'خرج شد' " & _
                                                                "When 4 Then 'برگشت شده' " & _
                                                                "When 5 Then 'مرجوع شده' " & _
                                                                 "When 6 Then 'درجریان پرداخت'  " & _
                                                                "When 7 Then 'پرداخت شد' " & _
                                                                "When 8 Then 'باطل شده' " & _
                                                                "When 9 Then 'امانی - تضمینی' End " & _
                                    "As C_KindName,    " & _
                                   "Case When BA_Code Is null Then C_Bank + ' ' + C_Shobeh Else BA_Name End AS C_BnkShobe,    " & _
                                   "Case When P2_No is null Then C_Name " & _
                                     "When P1_Moshtari is null Then ( Select O_Name From Onvan Where O_Acc = P1_Acc2 ) " & _
                                     "Else (Select M_Name From Payment1 Join Moshtari On P1_Moshtari = M_Code " & _
                                                           "Where P1_No = P2_No and P1_Kind = P2_Kind) End As Name,    " & _
                                   "Case When ( C_Sanad is null ) or ( C_Sanad = 0 ) Then Ltrim(P1_Sanad) " & _
                                     "When P1_Sanad is null Then LTrim(C_Sanad) Else Ltrim(C_Sanad) + ', ' + Ltrim(P1_Sanad) End As C_Sanad,    " & _
                                   "Case When P2_No is null Then C_Hesab Else P2_Acc End AS Hesab,    " & _
                                   "Case When P2_No is null Then C_Kind Else P2_KindC End AS Kind,    " & _
                                   "Case When P2_No is null Then C_Hesab2 Else P2_Acc2 End AS Acc2,    " & _
                                   "Case When P2_Mab > 0 Then P2_Mab Else C_Mab End As Mab, *  " & _
                                   "From [Check] " & _
                                   "Left Outer Join Payment2 On C_Check = P2_Check  " & _
                                   "Left Outer Join Payment1 On P1_Kind = P2_Kind and P1_No = P2_No " & _
                                   "Left Outer Join FentedorMain..Bank On C_Bank = BA_Code " & _
                                   "Where C_Mab > 0", الماس.clsGeneralModule.DBYear)
    ''' <summary>
    ''' Filled by sda, and cleared before every refill because Fill appends rows to the existing
    ''' table rather than replacing them.
    ''' </summary>
    Public ds As DataSet = New DataSet
    ''' <summary>
    ''' Stays Nothing until SetData runs, and RefreshFilter returns early while it is Nothing. Its
    ''' RowFilter survives ds.Clear and a refill, so reloads keep the current filter.
    ''' </summary>
    Public dv As DataView

    ''' <summary>
    ''' The connection is reassigned here because the adapter was built with the value DBYear held
    ''' when the field was initialised. dv is bound before cmbKindC is reset, so any filter event
    ''' that reset raises already finds a view.
    ''' </summary>
    Private Sub SetData()

        sda.SelectCommand.Connection = الماس.clsGeneralModule.DBYear
        sda.Fill(ds)
        dv = ds.Tables(0).DefaultView
        grd.DataSource = dv
        ' The grid's first table style only applies to a table whose name matches MappingName.
        grd.TableStyles(0).MappingName = dv.Table.TableName

        cmbKindC.SelectedIndex = 0

        btnPrintEnabled = False
        btnRefreshEnabled = True
    End Sub

    Private Sub cbnCheckStatus_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        SetData()
        grd.Tip = الماس.clsGeneralModule.Tip
        Me.Cursor = Cursors.Default

        Me.WindowState = FormWindowState.Maximized
    End Sub

#Region "Dropdown"

    Private WithEvents PopupCode1 As dlgAccMenuAcc
    Private WithEvents PopupCode2 As dlgAccMenuAcc
    ''' <summary>
    ''' A new popup is created on each drop-down, and its Closed handler disposes it.
    ''' </summary>
    Private Sub txtAcc1_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAcc1.DropDown
        PopupCode1 = New dlgAccMenuAcc(dlgAccMenuAcc.BankName.Duty, "", 0, sender)
    End Sub
    Private Sub txtAcc2_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAcc2.DropDown
        PopupCode2 = New dlgAccMenuAcc(dlgAccMenuAcc.BankName.Duty, "", 0, sender)
    End Sub
    Private Sub PopopCode1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupCode1.Closed
        ' An empty returnTitle means nothing was picked, so the account boxes stay as they were
        ' and no reload happens.
        If PopupCode1.returnTitle <> "" Then
            txtAccName1.Text = PopupCode1.returnTitle
            txtAcc1.Text = PopupCode1.returnCode
            ' Reloads from the database and reapplies the filter, which now includes C_Hesab for
            ' the chosen account.
            btnRefresh_Click()
        End If
        PopupCode1.Dispose()
    End Sub
    Private Sub PopopCode2_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupCode2.Closed
        If PopupCode2.returnTitle <> "" Then
            txtAccName2.Text = PopupCode2.returnTitle
            txtAcc2.Text = PopupCode2.returnCode
            btnRefresh_Click()
        End If
        PopupCode2.Dispose()
    End Sub

    ''' <summary>
    ''' Account text filters are not in ch_txt_CheckedChanged's list, so they only take effect here
    ''' or after a popup pick.
    ''' </summary>
    Private Sub txtAcc1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAcc1.Leave
        If txtAcc1.Text = "" Then
            txtAccName1.Text = ""
            btnRefresh_Click()
        Else
            ' Resolves the typed account to its title in Onvan, restricted to rows with O_Sub =
            ' '0'.
            Dim comm As SqlClient.SqlCommand = New SqlClient.SqlCommand("SELECT O_Name FROM Onvan WHERE O_Acc = @Acc and O_Sub = '0'", الماس.clsGeneralModule.DBYear)
            comm.Parameters.AddWithValue("@Acc", txtAcc1.Text)
            Dim dr As SqlClient.SqlDataReader
            dr = comm.ExecuteReader
            Try
                txtAccName1.Text = ""
                ' When no row matches, reading the item throws. The name box then stays cleared
                ' and the grid is not reloaded.
                dr.Read()
                txtAccName1.Text = dr.Item(0)
                dr.Close()
                btnRefresh_Click()
            Catch ex As Exception
                dr.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same lookup as txtAcc1_Leave, but this account feeds the p2_Acc2 condition of the filter.
    ''' </summary>
    Private Sub txtAcc2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAcc2.Leave
        If txtAcc2.Text = "" Then
            txtAccName2.Text = ""
            btnRefresh_Click()
        Else
            Dim comm As SqlClient.SqlCommand = New SqlClient.SqlCommand("SELECT O_Name FROM Onvan WHERE O_Acc = @Acc and O_Sub = '0'", الماس.clsGeneralModule.DBYear)
            comm.Parameters.AddWithValue("@Acc", txtAcc2.Text)
            Dim dr As SqlClient.SqlDataReader
            dr = comm.ExecuteReader
            Try
                txtAccName2.Text = ""
                dr.Read()
                txtAccName2.Text = dr.Item(0)
                dr.Close()
                btnRefresh_Click()
            Catch ex As Exception
                dr.Close()
            End Try
        End If
    End Sub

#End Region


#Region "Refresh"

    ''' <summary>
    ''' Every other filter control only re-filters the rows already loaded. There is no database
    ''' round trip, though CalcCounts still queries for totals.
    ''' </summary>
    Private Sub ch_txt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMab.TextChanged, txtCheck.TextChanged, txtDateFrom.TextChanged, txtDateTo.TextChanged, txtNoJary.TextChanged, cmbMab.SelectedIndexChanged, cmbKindC.SelectedValueChanged, chkAvalDore.CheckedChanged, chkPrsnCheck.CheckedChanged
        RefreshFilter()
    End Sub

    ''' <summary>
    ''' Fill appends rows, so clearing first keeps rows from being duplicated. RefreshFilter then
    ''' also recomputes the totals.
    ''' </summary>
    Public Overrides Sub btnRefresh_Click()
        ds.Clear()
        sda.Fill(ds)
        RefreshFilter()
    End Sub

    ''' <summary>
    ''' Each active condition appends "&lt;condition&gt; and ". The trailing "and " is cut at the
    ''' end, so with only txtAcc1 = 101 the filter becomes "C_Hesab = '101' ". The text is also
    ''' reused as SQL by CalcCounts, so conditions must stay valid in both syntaxes and name only
    ''' columns of [Check] or Payment2.
    ''' </summary>
    Private Sub RefreshFilter()
        If dv Is Nothing Then Exit Sub
        Dim rowfilter As String = ""

        ' Doubling single quotes keeps an apostrophe in the input from ending the string literal.
        If txtAcc1.Text <> "" Then rowfilter = "C_Hesab = '" & txtAcc1.Text.Replace("'", "''") & "' and "
        If txtAcc2.Text <> "" Then rowfilter = rowfilter & "p2_Acc2 = '" & txtAcc2.Text.Replace("'", "''") & "' and "
        ' Index 0 of cmbKindC means no kind filter, and index n filters kind n - 1. For example,
        ' index 3 gives c_Kind = 2, which matches the i used in CalcCounts.
        If cmbKindC.SelectedIndex > 0 Then rowfilter = rowfilter & " c_Kind = " & cmbKindC.SelectedIndex - 1 & " and "
        If txtNoJary.Text <> "" Then rowfilter = rowfilter & "C_NoJary = '" & Trim(txtNoJary.Text).Replace("'", "''") & "' and "
        ' A "_" means the masked date is not fully typed, so the bound is skipped. Dates are
        ' compared as strings.
        If InStr(txtDateFrom.Text, "_") = 0 AndAlso txtDateFrom.Text <> "" Then rowfilter = rowfilter & "C_DateC >= '" & txtDateFrom.Text.Replace("'", "''") & "' and "
        If InStr(txtDateTo.Text, "_") = 0 AndAlso txtDateTo.Text <> "" Then rowfilter = rowfilter & "C_DateC <= '" & txtDateTo.Text.Replace("'", "''") & "' and "
        If txtCheck.Text <> "" Then
            Dim checkNo As String = Trim(txtCheck.Text)
            ' All-digit input is compared as a number without quotes, while anything else becomes
            ' a quoted string literal.
            If System.Text.RegularExpressions.Regex.IsMatch(checkNo, "^[0-9]+$") Then
                rowfilter = rowfilter & "C_Check  =" & checkNo & " and "
            Else
                rowfilter = rowfilter & "C_Check  ='" & checkNo.Replace("'", "''") & "' and "
            End If
        End If

        ' cmbMab index 0, or any index other than 1–4, compares amounts with equality.
        Dim sign As String = " = "
        Select Case cmbMab.SelectedIndex
            Case 1 : sign = " < "
            Case 2 : sign = " > "
            Case 3 : sign = " <= "
            Case 4 : sign = " >= "
        End Select

        ' The two spaces after Mab must stay, because CalcCounts finds "Mab  " by exact text to
        ' swap in the SQL expression for the amount. An amount of 0 or an empty box adds no amount
        ' condition.
        If txtMab.Text <> "" And txtMab.Text <> "0" Then rowfilter = rowfilter & "Mab  " & sign & txtMab.ValueOfMoney() & " and "
        ' Keeps only checks without a payment row.
        If chkAvalDore.Checked Then rowfilter = rowfilter & " P2_No is null and "
        If Not chkPrsnCheck.Checked Then rowfilter = rowfilter & " C_PrsnCheck = 0 and "

        If rowfilter = "" Then dv.RowFilter = "" Else dv.RowFilter = rowfilter.Substring(0, rowfilter.Length - 4)

        CalcCounts()
    End Sub

    ''' <summary>
    ''' Shows a count and a sum of C_Mab for each check kind and for the whole filtered set,
    ''' recomputed from the database rather than the grid. Distinct on C_Check and C_Mab counts a
    ''' check once even when the join repeats it. Any exception is swallowed, leaving the labels
    ''' with their earlier values.
    ''' </summary>
    Private Sub CalcCounts()
        Try
            Dim dt As DataTable = New DataTable
            Dim da As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter("", الماس.clsGeneralModule.DBYear)
            Dim Count As Integer
            Dim Sum As Double
            ' The alias Mab exists only in the loaded table. For example, "Mab   > 5000" becomes
            ' "(Case When P2_Mab > 0 Then P2_Mab Else C_Mab End)  > 5000" in SQL.
            Dim rowFilter As String = dv.RowFilter.Replace("Mab  ", "(Case When P2_Mab > 0 Then P2_Mab Else C_Mab End) ")
            ' Runs one pass per kind, skipping the "all" entry at index 0. With 11 items, i runs
            ' from 0 to 9, one value per pair of labels. When the filter already fixes c_Kind,
            ' every other kind comes back with a count of 0.
            For i As Integer = 0 To cmbKindC.Items.Count - 2
                Count = 0 : Sum = 0
                da.SelectCommand.CommandText = "Select Distinct C_Check, C_Mab From [Check] " & _
                                                "Left Outer Join Payment2 On C_Check = P2_Check    " & _
                                                "Where C_Mab > 0 and " & _
                                                 IIf(rowFilter = "", "", rowFilter & " and ") & _
                                                "C_kind = " & i
                ' The same table is reused across passes, so it is cleared before each fill.
                dt.Clear()
                da.Fill(dt)
                For Each dr As DataRow In dt.Rows
                    Count += 1
                    Sum += dr("C_Mab")
                Next
                Sum = Float2Money(CStr(Sum))
                Select Case i
                    Case 0 : lbl01.Text = Count : lbl02.Text = Sum
                    Case 1 : lbl11.Text = Count : lbl12.Text = Sum
                    Case 2 : lbl21.Text = Count : lbl22.Text = Sum
                    Case 3 : lbl31.Text = Count : lbl32.Text = Sum
                    Case 4 : lbl41.Text = Count : lbl42.Text = Sum
                    Case 5 : lbl51.Text = Count : lbl52.Text = Sum
                    Case 6 : lbl61.Text = Count : lbl62.Text = Sum
                    Case 7 : lbl71.Text = Count : lbl72.Text = Sum
                    Case 8 : lbl81.Text = Count : lbl82.Text = Sum
                    Case 9 : lbl91.Text = Count : lbl92.Text = Sum
                End Select
            Next

            Sum = 0 : Count = 0
            ' With no filter, a single aggregate query over all checks with C_Mab > 0 replaces the
            ' join.
            If dv.RowFilter <> "" Then
                da.SelectCommand.CommandText = "Select Distinct C_Check, C_Mab From [Check] " & _
                                                "Left Outer Join Payment2 On C_Check = P2_Check    " & _
                                                "Where C_Mab > 0 and " & rowFilter
                dt.Clear()
                da.Fill(dt)
                For Each dr As DataRow In dt.Rows
                    Sum += dr("C_Mab")
                    Count += 1
                Next
                lblCount.Text = Count
                lblSum.Text = Float2Money(CStr(Sum))
            Else
                Dim comm As SqlClient.SqlCommand = New SqlClient.SqlCommand("Select Distinct  COUNT(C_Mab), SUM(C_Mab)  " & _
                                                                            "FROM         dbo.[Check]   " & _
                                                                            "Where C_Mab > 0 ", الماس.clsGeneralModule.DBYear)
                Dim dr As SqlClient.SqlDataReader
                Try
                    dr = comm.ExecuteReader
                    dr.Read()
                    lblCount.Text = dr.Item(0)
                    lblSum.Text = Float2Money(CStr(dr.Item(1)))
                Catch ex As Exception
                Finally
                    dr.Close()
                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Click / Printing"

    Private Sub btnChangeStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeStatus.Click
        ' Does nothing when the totals show no checks for the current filter.
        If lblCount.Text = "" Or lblCount.Text = "0" Then Exit Sub

        Dim dlg As dlgCbnCheckStatus = New dlgCbnCheckStatus(Me)
        ' Prefills the dialog date from column 6 of the current grid row.
        dlg.txtDateV.Text = grd.CurrentItem(6)
        dlg.ShowDialog()
        ' After an OK, the data is reloaded and the totals recomputed. dv keeps its RowFilter, so
        ' RefreshFilter is not needed.
        If dlg.DialogResult = Windows.Forms.DialogResult.OK Then
            ds.Clear()
            sda.Fill(ds)
            CalcCounts()
        End If
        dlg.Dispose()
    End Sub

    Public Overrides Sub btnHelp_Click()
        Help.ShowHelp(Me, الماس.clsGeneralModule.HelpURL, "URL/دريافت-پرداخت/تعيين%20وضعيت%20چک%20و%20جستجو.htm")
    End Sub

#End Region

#Region "Grid "


    ''' <summary>
    ''' A double-click and Enter on the grid both open the same status dialog as the button.
    ''' </summary>
    Private Sub grd_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd.DoubleClick
        btnChangeStatus_Click(Nothing, Nothing)
    End Sub

    Private Sub grd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grd.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnChangeStatus_Click(Nothing, Nothing)
        End If
    End Sub

#End Region

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Kind changes are already handled through SelectedValueChanged in ch_txt_CheckedChanged, and
    ''' this handler adds nothing.
    ''' </summary>
    Private Sub cmbKindC_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKindC.SelectedIndexChanged

    End Sub

    Private Sub txtAcc1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAcc1.Load

    End Sub

End Class
